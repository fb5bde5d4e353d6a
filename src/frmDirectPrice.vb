' Loads fixed ticket prices from MySQL into the form's text boxes when it opens, with three
' loaders run one after another on the shared connection ObjKoneksiMySQL. Each loader opens that
' connection, reads one query and closes it again in its Finally block, so the loaders must run
' one at a time. One loader reads the sysoffice_local table, and two read the 'Direct Passenger'
' row of sysoffice_agent. Any error is shown in a message box and leaves that loader's boxes
' unfilled.
Imports MySql.Data.MySqlClient
Public Class frmDirectPrice

    ''' <summary>
    ''' Return prices here are not read from the table. They are one-way prices doubled, so a
    ''' one-way adult price of 150000 shows "300,000" for the return.
    ''' </summary>
    Sub GetHargaLocal()
        Try
            Dim lembongan_ow_adult, lembongan_ow_child, bali_ow_adult, bali_ow_child, kitas_ow_adult, kitas_ow_child As Decimal
            Dim cmd As New MySqlCommand("select lembongan_ow_adult, lembongan_ow_child, domestik_ow_adult, domestik_ow_child, kitas_ow_adult, kitas_ow_child from sysoffice_local", ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim reader = cmd.ExecuteReader
            ' If the query returns several rows, each one overwrites the boxes and the last row
            ' wins. If it returns none, the boxes keep their previous text.
            While reader.Read
                ' A NULL column cannot convert to Decimal, so it raises an exception that the
                ' Catch block reports.
                lembongan_ow_adult = reader.Item(0)
                lembongan_ow_child = reader.Item(1)
                bali_ow_adult = reader.Item(2)
                bali_ow_child = reader.Item(3)
                kitas_ow_adult = reader.Item(4)
                kitas_ow_child = reader.Item(5)
                ' The format "#,###" writes a zero value as an empty string. The group separator
                ' it uses comes from the current culture.
                txtLembonganAdultOW.Text = lembongan_ow_adult.ToString("#,###")
                txtLembonganChildOW.Text = lembongan_ow_child.ToString("#,###")
                txtLembonganAdultReturn.Text = (lembongan_ow_adult * 2).ToString("#,###")
                txtLembonganChildReturn.Text = (lembongan_ow_child * 2).ToString("#,###")

                txtBaliAdultOW.Text = bali_ow_adult.ToString("#,###")
                txtBaliChildOW.Text = bali_ow_child.ToString("#,###")
                txtBaliAdultReturn.Text = (bali_ow_adult * 2).ToString("#,###")
                txtBaliChildReturn.Text = (bali_ow_child * 2).ToString("#,###")

                txtKitasAdultOW.Text = kitas_ow_adult.ToString("#,###")
                txtKitasChildOW.Text = kitas_ow_child.ToString("#,###")
                txtKitasAdultReturn.Text = (kitas_ow_adult * 2).ToString("#,###")
                txtKitasChildReturn.Text = (kitas_ow_child * 2).ToString("#,###")
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally means the next loader can open the same connection even after
            ' this one fails.
            ObjKoneksiMySQL.Close()
        End Try
    End Sub
  
    ''' <summary>
    ''' Unlike the local prices, domestic return prices come from their own wni_rt columns rather
    ''' than being doubled.
    ''' </summary>
    Sub GetHargaDomestik()
        Try
            Dim ow_warga_indo_adult, ow_warga_indo_child, rt_warga_indo_adult, rt_warga_indo_child As Decimal
            ' The agent name is a fixed literal, so these prices always belong to the 'Direct
            ' Passenger' row.
            Dim cmd As New MySqlCommand("select wni_ow_adult_exclude, wni_ow_child_exclude, wni_rt_adult_exclude,wni_rt_child_exclude from sysoffice_agent where nama_agent='Direct Passenger' ", ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim reader = cmd.ExecuteReader
            While reader.Read
                ow_warga_indo_adult = reader.Item(0)
                ow_warga_indo_child = reader.Item(1)
                rt_warga_indo_adult = reader.Item(2)
                rt_warga_indo_child = reader.Item(3)

                txtDomestikAdultOW.Text = ow_warga_indo_adult.ToString("#,###")
                txtDomestikChildOW.Text = ow_warga_indo_child.ToString("#,###")
                txtDomestikAdultReturn.Text = rt_warga_indo_adult.ToString("#,###")
                txtDomestikChildReturn.Text = rt_warga_indo_child.ToString("#,###")
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Sub GetHargaWNA()
        Try
            Dim ow_warga_asing_adult, rt_warga_asing_adult, ow_warga_asing_child, rt_warga_asing_child, ow_warga_asing_adult_Ot, rt_warga_asing_adult_Ot, ow_warga_asing_child_Ot, rt_warga_asing_child_Ot As Decimal
            ' The four "include" columns fill the Include boxes, and the four "exclude" columns
            ' fill the OT boxes. The readers below map the columns to boxes by position, so their
            ' order must follow this column list.
            Dim cmd As New MySqlCommand("select wna_ow_adult_include, wna_rt_adult_include, wna_ow_child_include, wna_rt_child_include,  wna_ow_adult_exclude,wna_rt_adult_exclude,wna_ow_child_exclude, wna_rt_child_exclude from sysoffice_agent where nama_agent='Direct Passenger' ", ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim reader = cmd.ExecuteReader
            While reader.Read
                ow_warga_asing_adult = reader.Item(0)
                rt_warga_asing_adult = reader.Item(1)
                ow_warga_asing_child = reader.Item(2)
                rt_warga_asing_child = reader.Item(3)
                ow_warga_asing_adult_Ot = reader.Item(4)
                rt_warga_asing_adult_Ot = reader.Item(5)
                ow_warga_asing_child_Ot = reader.Item(6)
                rt_warga_asing_child_Ot = reader.Item(7)

                txtWNAAdultIncludeOW.Text = ow_warga_asing_adult.ToString("#,###")
                txtWNAAdultIncludeReturn.Text = rt_warga_asing_adult.ToString("#,###")
                txtWNAChildIncludeOW.Text = ow_warga_asing_child.ToString("#,###")
                txtWNAChildIncludeReturn.Text = rt_warga_asing_child.ToString("#,###")
                txtWNAAdultOTOW.Text = ow_warga_asing_adult_Ot.ToString("#,###")
                txtWNAAdultOTReturn.Text = rt_warga_asing_adult_Ot.ToString("#,###")
                txtWNAChildOTOW.Text = ow_warga_asing_child_Ot.ToString("#,###")
                txtWNAChildOTReturn.Text = rt_warga_asing_child_Ot.ToString("#,###")
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The loaders run in sequence, and each catches its own errors, so a failure in one still lets
    ''' the later ones run.
    ''' </summary>
    Private Sub frmDirectPrice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GetHargaLocal()
        GetHargaDomestik()
        GetHargaWNA()
    End Sub
End Class
