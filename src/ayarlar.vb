Imports System.Data.OleDb

Public Class ayarlar
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

    Private Sub ayarlar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        baglanti.Open()
        Dim okuyucu As OleDbDataReader = New OleDbCommand("select * from ayarlar where ayar_id=1 ", baglanti).ExecuteReader
        okuyucu.Read()
        TextBox1.Text = okuyucu.Item("kadi")
        TextBox2.Text = okuyucu.Item("sifre")
        CheckBox1.Checked = (okuyucu.Item("hatirla") = 1)
        baglanti.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The values Form7 reads on Load and writes after a login.
        baglanti.Open()
        Dim komut As New OleDbCommand("update ayarlar set kadi=?, sifre=?, hatirla=? where ayar_id=1 ", baglanti)
        komut.Parameters.AddWithValue("?", TextBox1.Text)
        komut.Parameters.AddWithValue("?", TextBox2.Text)
        komut.Parameters.AddWithValue("?", IIf(CheckBox1.Checked, 1, 0))
        komut.ExecuteNonQuery()
        baglanti.Close()
        Me.Close()
    End Sub
End Class
