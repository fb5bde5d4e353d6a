''' <summary>
''' Adds a row to sysoffice_agent from the typed agent name and selected sales name, with a blank
''' agent code and status 'Belum'; loading the form clears the name box.
''' </summary>
Public Class frmByPassDataAgent
    Private Sub btnUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdate.Click
        ' EscapeString keeps quotes in either name from ending the SQL string literal early.
        sSql = "Insert into sysoffice_agent (kode_agent, nama_agent, nama_sales, status_verifikasi) values ('','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtNamaAgent.Text) & "','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(cmbNamaSales.Text) & "','Belum')"
        EksekusiQuery(sSql)
        PesanProses("Proses Tambah Nama Agent Sukses.")
    End Sub

    Private Sub frmByPassDataAgent_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtNamaAgent.Text = ""
    End Sub

End Class
