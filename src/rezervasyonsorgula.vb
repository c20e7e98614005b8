' Lists reservations in a grid and lets the user search them by phone, list them all, delete one,
' or open one for editing in the transfer form. Every query opens the shared connection, fills the
' one shared table, rebinds the grid and closes the connection again. Label6 holds the current
' time as text, refreshed by the timer, and serves as the cutoff for the default list of upcoming
' reservations. A mouse-up on the grid stores the selected id in rezervasyonid, and both delete
' and double-click editing depend on that stored id.
Imports System.Data.OleDb
Public Class rezervasyonsorgula
    Dim baglanti As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    ''' <summary>
    ''' One table is reused by every query, so each refill after the first clears its rows first, or
    ''' results from different queries would pile up.
    ''' </summary>
    Dim tablorezervasyonlar As New DataTable
    Private Sub DataGridView1_ColumnAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles DataGridView1.ColumnAdded
        ' This runs for each column the data binding creates, so the grid can never be sorted by
        ' header click and always keeps the order the SQL returned.
        e.Column.SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub
    Private Sub rezervasyonsorgula_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - Me.Width - 50, 50)
        ' The time is formatted so that text comparison in the query follows time order; for
        ' example, "... 09:05" sorts before "... 14:30" on the same day.
        Label6.Text = DateTime.Now.ToString("yyyy/MM/dd HH:mm")
        baglanti.Open()
        ' This shows only reservations at or after the current minute, soonest first, with the
        ' label text as the cutoff.
        Dim adtr As New OleDb.OleDbDataAdapter("select *from rezervasyonlar where rezervasyon_tarih >= ? order by rezervasyon_tarih asc ", baglanti)
        adtr.SelectCommand.Parameters.AddWithValue("?", Label6.Text)
        adtr.Fill(tablorezervasyonlar)
        DataGridView1.DataSource = tablorezervasyonlar
        baglanti.Close()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.Columns("rezervasyon_id").Visible = False
        DataGridView1.Columns("rezervasyon_tarih").Visible = False
        DataGridView1.Columns("rezervasyon_tarih").Visible = False
        DataGridView1.Columns("rezervasyon_telefon").HeaderText = "Telefon No"
        ' The date column is hidden just above, so this header is never seen, and rezervasyon_gun
        ' is the visible column labelled "Tarih".
        DataGridView1.Columns("rezervasyon_tarih").HeaderText = "Tarih"
        DataGridView1.Columns("rezervasyon_nereden").HeaderText = "Nereden"
        DataGridView1.Columns("rezervasyon_nereye").HeaderText = "Nereye"
        DataGridView1.Columns("rezervasyon_fiyat").HeaderText = "Fiyat"
        DataGridView1.Columns("rezervasyon_gun").HeaderText = "Tarih"
        DataGridView1.Columns("rezervasyon_saat").HeaderText = "Saat"

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        baglanti.Open()
        ' OleDb parameters are positional, so each of the two "?" marks needs its own value and
        ' the same pattern is added twice. An empty box gives "%%", which lists every row whose
        ' phone is not null. Unlike the default list, this search has no date cutoff and shows the
        ' newest first.
        Dim adtr As New OleDb.OleDbDataAdapter("select *from rezervasyonlar where rezervasyon_telefon like ? Or rezervasyon_telefon like ? order by rezervasyon_tarih desc ", baglanti)
        adtr.SelectCommand.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
        adtr.SelectCommand.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
        tablorezervasyonlar.Clear()
        adtr.Fill(tablorezervasyonlar)
        DataGridView1.DataSource = tablorezervasyonlar
        baglanti.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' The id comes from the last mouse-up on the grid, so nothing opens until a row has been
        ' clicked.
        If Not rezervasyonid.Text = "" Then


            transfer.Show()
            transfer.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - transfer.Width - 20, 20)
            transfer.txtrezid.Text = DataGridView1.CurrentRow.Cells("rezervasyon_id").Value.ToString
            If Not transfer.txtrezid.Text = "" Then
                Dim fiyat As Object
                Dim nereden As Object
                Dim nereye As Object
                Dim saat As Object
                Dim tarih As Object
                Dim telefon As Object

                baglanti.Open()
                Try
                    Dim cmd As New OleDb.OleDbCommand("SELECT  * FROM rezervasyonlar where rezervasyon_id=? ", baglanti)
                    cmd.Parameters.AddWithValue("?", rezervasyonid.Text)

                    Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader()

                    ' A reservation deleted since it was listed has no row, and nothing is loaded.
                    If Not dr.Read() Then Exit Sub
                    telefon = dr("rezervasyon_telefon")
                    tarih = dr("rezervasyon_gun")
                    saat = dr("rezervasyon_saat")
                    nereden = dr("rezervasyon_nereden")
                    nereye = dr("rezervasyon_nereye")
                    fiyat = dr("rezervasyon_fiyat")

                    transfer.TextBox4.Text = telefon
                    ' The phone is locked while the form is in update mode.
                    transfer.TextBox4.Enabled = False

                    transfer.ComboBox1.Text = nereden
                    transfer.ComboBox2.Text = nereye
                    transfer.DateTimePicker1.Text = tarih
                    transfer.DateTimePicker2.Text = saat
                    transfer.TextBox1.Text = fiyat
                Finally
                    baglanti.Close()
                End Try

                ' "Güncelle" switches the transfer form's button to its update role for the loaded
                ' id.
                transfer.Button1.Text = "Güncelle"
            End If
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp
        'Sil islemleri
        On Error Resume Next
        rezervasyonid.Text = DataGridView1.CurrentRow.Cells("rezervasyon_id").Value.ToString

        If Not rezervasyonid.Text = "" Then
            ' The delete button is only ever enabled here and never disabled again.
            Button2.Enabled = True
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        baglanti.Open()
        Dim adtr As New OleDb.OleDbDataAdapter("select *from rezervasyonlar order by rezervasyon_tarih desc ", baglanti)
        tablorezervasyonlar.Clear()
        adtr.Fill(tablorezervasyonlar)
        DataGridView1.DataSource = tablorezervasyonlar
        baglanti.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'sil
        If Not rezervasyonid.Text = "" Then
            ' The row is deleted only after the user confirms with Yes.
            If MsgBox("Silmek istediğinize emin misiniz?", MsgBoxStyle.YesNo, "Rezervasyon Silme") = MsgBoxResult.Yes Then

                baglanti.Open()
                Dim cmd As New OleDb.OleDbCommand("delete *from rezervasyonlar where rezervasyon_id=? ", baglanti)
                cmd.Parameters.AddWithValue("?", rezervasyonid.Text)
                cmd.ExecuteNonQuery()
                baglanti.Close()
                baglanti.Open()
                ' After a delete, the list goes back to the default upcoming view, using the time
                ' the timer last wrote into Label6.
                Dim adtr As New OleDb.OleDbDataAdapter("select *from rezervasyonlar where rezervasyon_tarih >= ? order by rezervasyon_tarih asc ", baglanti)
                adtr.SelectCommand.Parameters.AddWithValue("?", Label6.Text)
                tablorezervasyonlar.Clear()
                adtr.Fill(tablorezervasyonlar)
                DataGridView1.DataSource = tablorezervasyonlar
                baglanti.Close()
            End If
        End If
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label6.Text = DateTime.Now.ToString("yyyy/MM/dd HH:mm")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' This repeats the full unfiltered listing of Button1.
        Button1.PerformClick()
    End Sub
End Class
