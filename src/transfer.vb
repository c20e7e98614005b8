Imports System.Data.OleDb

Public Class transfer
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

    Private Sub transfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        baglanti.Open()
        Dim okuyucu As OleDbDataReader = New OleDbCommand("select konum_adi from konumlar order by konum_adi", baglanti).ExecuteReader
        Do While okuyucu.Read()
            ComboBox1.Items.Add(okuyucu.Item("konum_adi"))
            ComboBox2.Items.Add(okuyucu.Item("konum_adi"))
        Loop
        baglanti.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox4.Text = "" Then
            MsgBox("Lütfen telefon numarasını giriniz.")
            Exit Sub
        End If
        Dim tarih As DateTime = DateTimePicker1.Value.Date + DateTimePicker2.Value.TimeOfDay
        baglanti.Open()
        Dim komut As OleDbCommand
        If Button1.Text = "Güncelle" Then
            komut = New OleDbCommand("update rezervasyonlar set rezervasyon_telefon=?, rezervasyon_tarih=?, rezervasyon_gun=?, rezervasyon_saat=?, rezervasyon_nereden=?, rezervasyon_nereye=?, rezervasyon_fiyat=? where rezervasyon_id=?", baglanti)
        Else
            komut = New OleDbCommand("insert into rezervasyonlar (rezervasyon_telefon, rezervasyon_tarih, rezervasyon_gun, rezervasyon_saat, rezervasyon_nereden, rezervasyon_nereye, rezervasyon_fiyat) values (?, ?, ?, ?, ?, ?, ?)", baglanti)
        End If
        komut.Parameters.AddWithValue("?", TextBox4.Text)
        ' The formats of Form1's Label6 (order and cutoff) and txtara (today's rows).
        komut.Parameters.AddWithValue("?", tarih.ToString("yyyy/MM/dd HH:mm"))
        komut.Parameters.AddWithValue("?", tarih.ToString("dd/MM/yyyy"))
        komut.Parameters.AddWithValue("?", tarih.ToString("HH:mm"))
        komut.Parameters.AddWithValue("?", ComboBox1.Text)
        komut.Parameters.AddWithValue("?", ComboBox2.Text)
        komut.Parameters.AddWithValue("?", TextBox1.Text)
        If Button1.Text = "Güncelle" Then
            komut.Parameters.AddWithValue("?", CInt(txtrezid.Text))
        End If
        komut.ExecuteNonQuery()
        baglanti.Close()
        Form1.Button11.PerformClick()
        ' Closing disposes the form, so the next opening starts with an empty, unlocked form.
        Me.Close()
    End Sub
End Class
