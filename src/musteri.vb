Imports System.Data.OleDb

Public Class musteri
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        ' Form1 sets the phone after Show, so a known customer's name is looked up here.
        baglanti.Open()
        Dim komut As New OleDbCommand("select * from musteriler where musteri_telefon=? ", baglanti)
        komut.Parameters.AddWithValue("?", TextBox3.Text)
        Dim okuyucu As OleDbDataReader = komut.ExecuteReader
        If okuyucu.Read() Then
            TextBox1.Text = okuyucu.Item("musteri_adsoyad")
        End If
        baglanti.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        baglanti.Open()
        Dim komut As OleDbCommand
        If Button1.Text = "Güncelle" Then
            komut = New OleDbCommand("update musteriler set musteri_adsoyad=? where musteri_telefon=? ", baglanti)
        Else
            komut = New OleDbCommand("insert into musteriler (musteri_adsoyad, musteri_telefon) values (?, ?)", baglanti)
        End If
        komut.Parameters.AddWithValue("?", TextBox1.Text)
        komut.Parameters.AddWithValue("?", TextBox3.Text)
        komut.ExecuteNonQuery()
        baglanti.Close()
        ' Setting the same text raises no TextChanged, so it is cleared first and Form1 looks the
        ' caller up again.
        Form1.TextBox3.Text = ""
        Form1.TextBox3.Text = TextBox3.Text
        Me.Close()
    End Sub
End Class
