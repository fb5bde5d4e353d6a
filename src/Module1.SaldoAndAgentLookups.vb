' Reads single values about agents, top-up history, invoices and cargo from MySQL for use
' elsewhere in the program. Every routine follows one pattern: build a parameterized query, open a
' module-level connection (ObjKoneksiMySQL or ObjKoneksiMySQL9), take values from the first row or
' just test whether any row exists, then close the connection in Finally. Failures are shown to
' the user with MsgBox and the routine falls back to its default result, so a caller sees the same
' value for an error as for an absent row. Two routines pass data back through module-level fields
' instead of, or as well as, their return value.
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports MessagingToolkit.QRCode.Codec
Imports MessagingToolkit.QRCode.Codec.Data
Partial Module Module1
   
    Public Function GetJumlahSaldo(ByVal NamaAgent As String) As Decimal
        GetJumlahSaldo = 0.0
        Try
            ' ifnull turns a NULL saldo into 0, so an agent row with no balance returns 0 rather
            ' than failing the Decimal conversion; an unknown agent also leaves the initial 0.
            sSql = "select ifnull(saldo,0) from sysoffice_agent where nama_agent=@NamaAgent"
            Dim mcSimpan As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mcSimpan.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ' The shared connection is opened here and closed in Finally, so it must not already
            ' be open when this routine is called; the same holds for every routine below and its
            ' connection.
            ObjKoneksiMySQL.Open()
            Dim drSimpan As MySqlDataReader
            drSimpan = mcSimpan.ExecuteReader
            If drSimpan.Read Then
                GetJumlahSaldo = drSimpan.Item(0)
            End If
            drSimpan.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function
    Public Function GetJumlahSaldoDigunakan(ByVal xTiket As String) As Decimal
        GetJumlahSaldoDigunakan = 0.0
        Try
            sSql = "select SaldoOut, nama_agent from sysoffice_history_topup where TicketNumber =@xTiket"
            Dim mcSimpan As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mcSimpan.Parameters.AddWithValue("@xTiket", xTiket)
            ObjKoneksiMySQL.Open()
            Dim drSimpan As MySqlDataReader
            drSimpan = mcSimpan.ExecuteReader
            If drSimpan.Read Then
                ' Only the first matching top-up row is used; if the ticket is not found the
                ' result stays 0.
                GetJumlahSaldoDigunakan = drSimpan.Item(0)
                ' When no row matches, NamaAgentHapus is not assigned and keeps whatever an
                ' earlier call stored, so its value is only meaningful after a call that found the
                ' ticket.
                NamaAgentHapus = drSimpan.Item(1)
            End If
            drSimpan.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    Function isAccount(ByVal NamaAgent As String) As Decimal
        Dim ada As Boolean = False
        Try
            ' The isAccount=1 filter means any returned row proves the flag, so the local stays
            ' False for a missing agent and for one whose flag is not 1.
            sSql = "select isAccount from sysoffice_agent where nama_agent =@NamaAgent and isAccount=1"
            Dim mcSimpan As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mcSimpan.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim drSimpan As MySqlDataReader
            drSimpan = mcSimpan.ExecuteReader
            If drSimpan.Read Then
                ada = True
            End If
            drSimpan.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' The Boolean is converted to the declared Decimal return type, where Visual Basic turns
        ' True into -1 and False into 0.
        Return ada
    End Function
    Public Function isTicketValid(ByVal NomerInvoice As String) As Boolean
        Dim isValid As Boolean = False
        Try
            Dim cmdSimpan As New MySql.Data.MySqlClient.MySqlCommand("Select InvoiceNo from sysoffice_pendapatan where InvoiceNo=@NomerInvoice ", ObjKoneksiMySQL)
            cmdSimpan.Parameters.AddWithValue("@NomerInvoice", NomerInvoice)
            ObjKoneksiMySQL.Open()
            Dim drSimpan As MySql.Data.MySqlClient.MySqlDataReader
            drSimpan = cmdSimpan.ExecuteReader
            ' The loop only detects existence: one or several rows with this InvoiceNo both give
            ' True.
            While drSimpan.Read
                isValid = True
            End While
            drSimpan.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return isValid
    End Function
    Public Sub GetTelpAgent(ByVal NamaAgent As String)
        Dim telp As String = ""
        Try
            ' This routine and the two after it use the second connection, ObjKoneksiMySQL9,
            ' rather than the one used by the balance routines.
            Dim cmdSimpan As New MySql.Data.MySqlClient.MySqlCommand("Select telp, nama_sales from sysoffice_agent where nama_agent=@NamaAgent ", ObjKoneksiMySQL9)
            cmdSimpan.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL9.Open()
            Dim drSimpan As MySql.Data.MySqlClient.MySqlDataReader
            drSimpan = cmdSimpan.ExecuteReader
            ' With no matching agent neither TelpAgentPiutang nor SalesAgentPiutang is assigned,
            ' so both keep their previous values.
            If drSimpan.Read Then
                TelpAgentPiutang = drSimpan.Item(0)
                SalesAgentPiutang = drSimpan.Item(1)
            End If
            drSimpan.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try
    End Sub
    Public Function KolektorPiutang(ByVal NamaAgent As String) As String
        Dim InvoicePrintBy As String = ""
        Try
            ' Rows whose InvoiceNo is 'TEMP-INV' are skipped and the newest InvoicePrintDate wins,
            ' giving who printed the agent's latest such invoice, or an empty string when there is
            ' none.
            Dim cmdSimpan As New MySql.Data.MySqlClient.MySqlCommand("SELECT InvoicePrintBy FROM `sysoffice_pendapatan_piutang` WHERE agent = @NamaAgent and InvoiceNo <>'TEMP-INV' order by InvoicePrintDate desc limit 1  ", ObjKoneksiMySQL9)
            cmdSimpan.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL9.Open()
            Dim drSimpan As MySql.Data.MySqlClient.MySqlDataReader
            drSimpan = cmdSimpan.ExecuteReader
            If drSimpan.Read Then
                InvoicePrintBy = drSimpan.Item(0)
            End If
            drSimpan.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try
        Return InvoicePrintBy
    End Function

    Public Function isAdaCargoPenumpang(ByVal TiketNomernya As String) As Boolean
        Dim ada As Boolean = False
        Try
            ' True only when a row exists with JumlahItem above 0; a ticket whose rows all have 0
            ' items returns False.
            Dim cmdSimpan As New MySql.Data.MySqlClient.MySqlCommand("SELECT TicketNumber from sysoffice_cargoonly where TicketNumber=@TiketNomernya and JumlahItem>0 ", ObjKoneksiMySQL9)
            cmdSimpan.Parameters.AddWithValue("@TiketNomernya", TiketNomernya)
            ObjKoneksiMySQL9.Open()
            Dim drSimpan As MySql.Data.MySqlClient.MySqlDataReader
            drSimpan = cmdSimpan.ExecuteReader
            If drSimpan.Read Then
                ada = True
            End If
            drSimpan.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try
        Return ada
    End Function

    Public Function GetNominalDiskon(ByVal NamaAgent As String) As Decimal
        GetNominalDiskon = 0.0
        Try
            ' Unlike GetJumlahSaldo there is no ifnull here, so the raw saldo column of the first
            ' matching agent is returned, and 0 when the agent is not found.
            sSql = "select saldo from sysoffice_agent where nama_agent =@NamaAgent"
            Dim mcSimpan As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mcSimpan.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim drSimpan As MySqlDataReader
            drSimpan = mcSimpan.ExecuteReader
            If drSimpan.Read Then
                GetNominalDiskon = drSimpan.Item(0)
            End If
            drSimpan.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function
    Public Function GetMaxIDHistoryTopup(ByVal NamaAgent As String) As String
        GetMaxIDHistoryTopup = ""
        Try
            ' Descending order with limit 1 picks the greatest kode_history as the column's type
            ' sorts it; an agent with no history gives an empty string.
            sSql = "select kode_history from sysoffice_history_topup where nama_agent =@NamaAgent order by kode_history desc limit 1"
            Dim mcSimpan As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mcSimpan.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim drSimpan As MySqlDataReader
            drSimpan = mcSimpan.ExecuteReader
            If drSimpan.Read Then
                GetMaxIDHistoryTopup = drSimpan.Item(0)
            End If
            drSimpan.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function
End Module
