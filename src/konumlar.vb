Imports System.Data.OleDb

Public Class konumlar
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    Dim tablokonumlar As New DataTable

    Private Sub konumlar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call konumlistele()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.Columns("konum_id").Visible = False
        DataGridView1.Columns("konum_adi").HeaderText = "Konum"
    End Sub

    Private Sub konumlistele()
        baglanti.Open()
        Dim ad As New OleDbDataAdapter("select * from konumlar order by konum_adi", baglanti)
        tablokonumlar.Clear()
        ad.Fill(tablokonumlar)
        DataGridView1.DataSource = tablokonumlar
        baglanti.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text <> "" Then
            baglanti.Open()
            Dim komut As New OleDbCommand("insert into konumlar (konum_adi) values (?)", baglanti)
            komut.Parameters.AddWithValue("?", TextBox1.Text)
            komut.ExecuteNonQuery()
            baglanti.Close()
            TextBox1.Text = ""
            Call konumlistele()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.CurrentRow IsNot Nothing Then
            baglanti.Open()
            Dim komut As New OleDbCommand("delete from konumlar where konum_id=? ", baglanti)
            komut.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells("konum_id").Value)
            komut.ExecuteNonQuery()
            baglanti.Close()
            Call konumlistele()
        End If
    End Sub
End Class
