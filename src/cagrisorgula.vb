Imports System.Data.OleDb

Public Class cagrisorgula
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    Dim tablocagrilar As New DataTable

    Private Sub cagrisorgula_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call cagrilistele()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.Columns("cagri_id").Visible = False
        DataGridView1.Columns("cagri_no").HeaderText = "Telefon No"
        DataGridView1.Columns("cagri_tarih").HeaderText = "Tarih"
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Call cagrilistele()
    End Sub

    Private Sub cagrilistele()
        baglanti.Open()
        ' An empty box gives "%%", which lists every call, newest first.
        Dim ad As New OleDbDataAdapter("select top 1000 * from cagrilar where cagri_no like ? order by cagri_tarih desc", baglanti)
        ad.SelectCommand.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
        tablocagrilar.Clear()
        ad.Fill(tablocagrilar)
        DataGridView1.DataSource = tablocagrilar
        baglanti.Close()
    End Sub
End Class
