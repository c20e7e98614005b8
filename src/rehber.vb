Imports System.Data.OleDb

Public Class rehber
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    Dim tablomusteriler As New DataTable

    Private Sub rehber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Form1 compares the password it asks for with TextBox6.
        baglanti.Open()
        Dim okuyucu As OleDbDataReader = New OleDbCommand("select sifre from ayarlar where ayar_id=1 ", baglanti).ExecuteReader
        okuyucu.Read()
        TextBox6.Text = okuyucu.Item("sifre")
        baglanti.Close()
        Call rehberlistele()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.Columns("musteri_adsoyad").HeaderText = "Ad Soyad"
        DataGridView1.Columns("musteri_telefon").HeaderText = "Telefon No"
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Call rehberlistele()
    End Sub

    Private Sub rehberlistele()
        baglanti.Open()
        Dim ad As New OleDbDataAdapter("select musteri_adsoyad, musteri_telefon from musteriler where musteri_adsoyad like ? or musteri_telefon like ? order by musteri_adsoyad", baglanti)
        ad.SelectCommand.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
        ad.SelectCommand.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
        tablomusteriler.Clear()
        ad.Fill(tablomusteriler)
        DataGridView1.DataSource = tablomusteriler
        baglanti.Close()
    End Sub
End Class
