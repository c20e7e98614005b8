' Shows recent phone calls and upcoming reservations from an Access database in two grids. It also
' checks a selected call's number against the customer table. Every query goes through the one
' connection in baglanti, and each method opens it and closes it again before returning. For that
' reason, code that sets TextBox3 does so before opening the connection, because the TextChanged
' handler opens it too. Picking a reservation row stores its id in rezervasyonid, and the edit,
' update and delete handlers read the record back by that id. Timers refresh the clock and today's
' highlight, reload reservations, and count down to ending the program.
Imports System.Data.OleDb

Public Class Form1

    ''' <summary>
    ''' This connection is shared by every handler. OleDbConnection.Open throws if it is already
    ''' open, so no method may call another query method between its own Open and Close.
    ''' </summary>
    Dim baglanti As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    ''' <summary>
    ''' This table backs DataGridView1. OleDbDataAdapter.Fill adds rows to whatever the table
    ''' already holds, so it is cleared before cagrilistele refills it.
    ''' </summary>
    Dim tablocagrilar As New DataTable
    ''' <summary>
    ''' This table backs DataGridView2 and follows the same rule: it is cleared before
    ''' rezervasyonlistele refills it, otherwise rows would repeat.
    ''' </summary>
    Dim tablorezervasyonlar As New DataTable
    ''' <summary>
    ''' Binding tablorezervasyonlar adds the grid's columns and raises this event for each one.
    ''' Header clicks therefore never reorder reservations, apart from column 2, which Form1_Load
    ''' changes back to Programmatic.
    ''' </summary>
    Private Sub DataGridView2_ColumnAdded(sender As Object, e As DataGridViewColumnEventArgs) Handles DataGridView2.ColumnAdded
        e.Column.SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This must be set before rezervasyonlistele runs, because that query uses this text as
        ' its lower time bound.
        Label6.Text = DateTime.Now.ToString("yyyy/MM/dd HH:mm")
        ' Showing the form and then hiding it raises its Load event once, so later calls to
        ' Portdinle find it loaded but out of sight.
        Portdinle.Show()
        Portdinle.Hide()
        Form7.Show()
        ' The button stays disabled until a call row has been picked, through MouseUp or Button10.
        Button7.Enabled = False
        Call cagrilistele()
        Call rezervasyonlistele()
        ' This runs after binding because column index 2 exists only once tablorezervasyonlar has
        ' filled DataGridView2.
        Me.DataGridView2.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        Me.DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Columns are looked up by name here, so each name must be a field that the two list
        ' queries return, or the lookup throws.
        DataGridView1.Columns("cagri_id").Visible = False
        DataGridView2.Columns("rezervasyon_id").Visible = False
        DataGridView2.Columns("rezervasyon_tarih").Visible = False
        DataGridView2.Columns("imza").Visible = False
        DataGridView2.Columns("rezervasyon_telefon").HeaderText = "Telefon No"
        DataGridView2.Columns("rezervasyon_tarih").HeaderText = "Tarih"
        DataGridView2.Columns("rezervasyon_nereden").HeaderText = "Nereden"
        DataGridView2.Columns("rezervasyon_nereye").HeaderText = "Nereye"
        DataGridView2.Columns("rezervasyon_fiyat").HeaderText = "Fiyat"
        ' The visible date column is rezervasyon_gun; rezervasyon_tarih, which orders and filters
        ' the list, is hidden.
        DataGridView2.Columns("rezervasyon_gun").HeaderText = "Tarih"
        DataGridView2.Columns("rezervasyon_saat").HeaderText = "Saat"
        DataGridView2.Columns("rezervasyon_gun").DefaultCellStyle.Format = "MM/dd/yyyy HH:mm"

        ' This resolves the local host name and shows the last address in the returned list.
        Dim ipaddress As Net.IPHostEntry = Net.Dns.GetHostEntry(Net.Dns.GetHostName())
        Label3.Text = "IP Adresiniz :" & ipaddress.AddressList(ipaddress.AddressList.Length - 1).ToString()


        ' This puts the window 20 pixels from the right edge and the top of the primary screen's
        ' working area. The same rule places musteri, konumlar and transfer.
        Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - Me.Width - 20, 20)

        ' Setting TopMost on and straight off again brings the window to the front once without
        ' keeping it above other windows.
        Me.TopMost = True
        Me.TopMost = False


        baglanti.Open()
        Dim ad As New OleDbDataAdapter("select *from cagrilar ", baglanti)
        Dim tablo As New DataTable
        ad.Fill(tablo)
        ' From this point every run-time error goes to the next statement, so a failed prune still
        ' reaches baglanti.Close.
        On Error Resume Next

        ' This caps the call table at 220000 rows. With 220050 rows, bd is 50, and the subquery
        ' selects 50 cagri_id values to delete.
        If tablo.Rows.Count > 220000 Then
            Dim bd As Integer = tablo.Rows.Count - 220000
            Dim komut0 As New OleDbCommand("Delete from cagrilar where cagri_id in (select top " & bd & " cagri_id from cagrilar)", baglanti)
            Dim okuyucu0 As OleDbDataReader
            ' The DELETE runs through ExecuteReader, and the Read that follows returns no row.
            okuyucu0 = komut0.ExecuteReader
            okuyucu0.Read()
        End If
        baglanti.Close()
    End Sub

    ''' <summary>
    ''' Opens transfer without filling in any fields.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        transfer.Show()
    End Sub
    ''' <summary>
    ''' Loads the 700 newest calls by cagri_tarih into tablocagrilar and binds it. The connection
    ''' must be closed on entry.
    ''' </summary>
    Private Sub cagrilistele()

        baglanti.Open()
        Dim ad As New OleDbDataAdapter("select top 700 * from cagrilar order by cagri_tarih desc", baglanti)
        ad.Fill(tablocagrilar)
        DataGridView1.DataSource = tablocagrilar
        baglanti.Close()

    End Sub
    ''' <summary>
    ''' Lists up to 1000 reservations whose rezervasyon_tarih is not earlier than Label6's text,
    ''' earliest first. Label6 holds the minute that Form1_Load or Timer1 last wrote, in the form
    ''' yyyy/MM/dd HH:mm.
    ''' </summary>
    Private Sub rezervasyonlistele()
        baglanti.Open()
        Dim ad As New OleDbDataAdapter("select top 1000 * from rezervasyonlar where rezervasyon_tarih >= '" + Label6.Text + "' order by rezervasyon_tarih asc", baglanti)
        ad.Fill(tablorezervasyonlar)
        DataGridView2.DataSource = tablorezervasyonlar
        baglanti.Close()
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' This reloads the calls. After rebinding, the current row is the first one, which is the
        ' newest call.
        tablocagrilar.Clear()
        Call cagrilistele()
        ' Clearing TextBox3 first means the next assignment always raises TextChanged, even when
        ' the number is the same as before.
        TextBox3.Text = ""
        TextBox2.Text = DataGridView1.CurrentRow.Cells("cagri_no").Value.ToString
        TextBox3.Text = DataGridView1.CurrentRow.Cells("cagri_no").Value.ToString

        Button7.Enabled = True

    End Sub

    ''' <summary>
    ''' Shows Portdinle, clicks its Button1 and closes it while this form closes.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Portdinle.Show()
        Portdinle.Button1.PerformClick()
        Portdinle.Close()
    End Sub

    ''' <summary>
    ''' Repeats the FormClosing steps; on a normal close both events run, so Portdinle's Button1 is
    ''' clicked twice.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Portdinle.Show()
        Portdinle.Button1.PerformClick()
        Portdinle.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick


    End Sub

    ''' <summary>
    ''' Opens transfer and fills in the phone number of the picked call when one is set.
    ''' </summary>
    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
        transfer.Show()
        If TextBox3.Text <> "" Then
            transfer.TextBox4.Text = TextBox3.Text
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        transfer.Show()
        If TextBox3.Text <> "" Then
            transfer.TextBox4.Text = TextBox3.Text
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp
        ' Errors are skipped here, for example when the grid has no current row, and the label
        ' updates that follow still run.
        On Error Resume Next
        Button7.Enabled = True
        ' Clearing TextBox3 makes the next line raise TextChanged even if the same row is clicked
        ' again. That handler runs and closes baglanti before the Open below.
        TextBox3.Text = ""
        TextBox2.Text = DataGridView1.CurrentRow.Cells("cagri_no").Value.ToString
        TextBox3.Text = DataGridView1.CurrentRow.Cells("cagri_no").Value.ToString
        baglanti.Open()
        ' A LIKE pattern with no wildcards matches the exact number, so Label4 gets the number of
        ' logged calls from that number.
        Dim ad1 As New OleDbDataAdapter("select * from cagrilar where cagri_no like ? ", baglanti)
        ad1.SelectCommand.Parameters.AddWithValue("?", TextBox3.Text)
        Dim tablo1 As New DataTable
        ad1.Fill(tablo1)
        ' An empty cagri_no leaves TextBox2 empty, and the labels are then cleared instead of
        ' filled.
        If TextBox2.Text <> "" Then
            If tablo1.Rows.Count <> 0 Then
                Label4.Text = tablo1.Rows.Count & " kez aramış."
                Label5.Text = ""
                Label5.ForeColor = Color.Green
                Label5.Text = "Kayıtlı Müşteri"
            Else
                Label5.Text = ""
                Label5.ForeColor = Color.Red
                Label5.Text = "Kayıtlı Değil"
                Label4.Text = "0"
            End If
        Else
            Label4.Text = ""
        End If

        baglanti.Close()


        ' This second lookup decides the final customer state. It overwrites the Label5 text set
        ' above and fills Label7 from column 1 of the first matching customer.
        baglanti.Open()
        Dim ad As New OleDbDataAdapter("select * from musteriler where musteri_telefon like ? ", baglanti)
        ad.SelectCommand.Parameters.AddWithValue("?", TextBox3.Text)
        Dim tablo As New DataTable
        ad.Fill(tablo)
        If TextBox2.Text <> "" Then
            If tablo.Rows.Count <> 0 Then
                Label5.ForeColor = Color.Green
                Label5.Text = "Kayıtlı Müşteri"
                Button7.Text = "Müşteri Görüntüle"
                Label7.Text = tablo.Rows(0).Item(1)
            Else
                Label5.Text = ""
                Label5.ForeColor = Color.Red
                Label5.Text = "Kayıtlı Değil"
                Button7.Text = "Müşteri Kaydet"
                Label7.Text = "-"
            End If
        Else
            Label4.Text = ""
        End If

        baglanti.Close()
    End Sub


    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Clipboard.SetText throws on an empty string, so this works only once a number is
        ' present.
        Clipboard.SetText(TextBox3.Text)
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        ' This runs on every change to TextBox3, including the empty string that MouseUp and
        ' Button10 set first. An empty pattern matches nothing, so Label4 briefly shows 0 before
        ' the real number follows.
        baglanti.Open()
        Dim ad1 As New OleDbDataAdapter("select * from cagrilar where cagri_no like ? ", baglanti)
        ad1.SelectCommand.Parameters.AddWithValue("?", TextBox3.Text)
        Dim tablo1 As New DataTable
        ad1.Fill(tablo1)
        If TextBox2.Text <> "" Then
            If tablo1.Rows.Count <> 0 Then
                Label4.Text = tablo1.Rows.Count & " kez aramış."
            Else
                Label4.Text = "0"
            End If
        Else
            Label4.Text = ""
        End If

        baglanti.Close()

        baglanti.Open()
        Dim ad As New OleDbDataAdapter("select * from musteriler where musteri_telefon like ? ", baglanti)
        ad.SelectCommand.Parameters.AddWithValue("?", TextBox3.Text)
        Dim tablo As New DataTable
        ad.Fill(tablo)
        If TextBox2.Text <> "" Then
            If tablo.Rows.Count <> 0 Then
                Label5.ForeColor = Color.Green
                Label5.Text = "Kayıtlı Müşteri"
                Button7.Text = "Müşteri Görüntüle"
                ' Label7 shows the second field of the first customer whose phone matches.
                Label7.Text = tablo.Rows(0).Item(1)
            Else
                Label5.Text = ""
                Label5.ForeColor = Color.Red
                Label5.Text = "Kayıtlı Değil"
                Button7.Text = "Müşteri Kaydet"
                Label7.Text = "-"
            End If
        Else
            Label4.Text = ""
        End If

        baglanti.Close()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Opens musteri for the current number. Its button reads Güncelle only when Label5 holds
        ' exactly the registered-customer text, and Kaydet otherwise.
        If TextBox3.Text <> "" Then
            musteri.Show()
            musteri.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - musteri.Width - 20, 20)
            musteri.TextBox3.Text = TextBox3.Text
            If Label5.Text = "Kayıtlı Müşteri" Then
                musteri.Button1.Text = "Güncelle"
            Else
                musteri.Button1.Text = "Kaydet"
            End If
        End If

    End Sub

    Private Sub KonumlarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KonumlarToolStripMenuItem.Click
        konumlar.Show()
        konumlar.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - konumlar.Width - 20, 20)
    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        ' rezervasyonid is set by DataGridView2_MouseUp, so a double-click acts on the last row
        ' picked with the mouse.
        If rezervasyonid.Text <> "" Then
            transfer.Show()
            transfer.txtrezid.Text = DataGridView2.CurrentRow.Cells("rezervasyon_id").Value.ToString
            If transfer.txtrezid.Text <> "" Then
                baglanti.Open()

                Dim komut As New OleDbCommand("SELECT  * FROM rezervasyonlar where rezervasyon_id=? ", baglanti)
                komut.Parameters.AddWithValue("?", CInt(rezervasyonid.Text))
                Dim okuyucu As OleDbDataReader
                okuyucu = komut.ExecuteReader
                ' A reservation deleted since it was picked has no row, and nothing is loaded.
                If Not okuyucu.Read() Then baglanti.Close() : Exit Sub
                Dim telefon = okuyucu.Item("rezervasyon_telefon")
                Dim gun = okuyucu.Item("rezervasyon_gun")
                Dim saat = okuyucu.Item("rezervasyon_saat")
                Dim nereden = okuyucu.Item("rezervasyon_nereden")
                Dim nereye = okuyucu.Item("rezervasyon_nereye")
                Dim fiyat = okuyucu.Item("rezervasyon_fiyat")
                transfer.TextBox4.Text = telefon
                ' The phone box is locked while an existing reservation is shown, and Button1 is
                ' relabelled for update.
                transfer.TextBox4.Enabled = False
                transfer.ComboBox1.Text = nereden
                transfer.ComboBox2.Text = nereye
                transfer.DateTimePicker1.Text = gun
                transfer.DateTimePicker2.Text = saat
                transfer.TextBox1.Text = fiyat
                baglanti.Close()
                transfer.Button1.Text = "Güncelle"
            End If
        End If
    End Sub

    Private Sub DataGridView2_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView2.MouseUp
        ' Errors are skipped so that a click with no current row leaves the stored id unchanged.
        On Error Resume Next
        rezervasyonid.Text = DataGridView2.CurrentRow.Cells("rezervasyon_id").Value.ToString
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Deletes the reservation with the stored id after a Yes answer, then reloads the list.
        ' rezervasyonid keeps the deleted id, and the edit handlers then find no row.
        If rezervasyonid.Text <> "" Then
            If MsgBox("Silmek istediğinize emin misiniz?", MsgBoxStyle.YesNo, "Rezervasyon Silme") = MsgBoxResult.Yes Then
                baglanti.Open()
                Dim komut2 As New OleDbCommand("delete *from rezervasyonlar where rezervasyon_id=? ", baglanti)
                komut2.Parameters.AddWithValue("?", CInt(rezervasyonid.Text))
                komut2.ExecuteNonQuery()
                baglanti.Close()
                tablorezervasyonlar.Clear()
                Call rezervasyonlistele()
            End If
        End If


    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Reloads reservations from Label6's current time. Timer2 triggers this through
        ' PerformClick.
        tablorezervasyonlar.Clear()
        Call rezervasyonlistele()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Refreshing Label6 moves the lower bound that the next reservation reload uses.
        Label6.Text = DateTime.Now.ToString("yyyy/MM/dd HH:mm")
        txtara.Text = DateTime.Now.ToString("dd/MM/yyyy")

        ' A row turns yellow when any cell's Value.ToString matches today's date in dd/MM/yyyy
        ' form, ignoring case. Display formats such as the one on rezervasyon_gun do not affect
        ' Value.ToString.
        Dim searchText As String = txtara.Text.Trim().ToUpper()

        For i = 0 To DataGridView2.Rows.Count - 1
            For Each row As DataGridViewRow In DataGridView2.Rows
                For Each cell As DataGridViewCell In DataGridView2.Rows(i).Cells
                    If Not (cell.Value Is Nothing) Then
                        If cell.Value.ToString().ToUpper() = searchText Then
                            cell.Style.BackColor = Color.Yellow
                            DataGridView2.Rows(cell.RowIndex).DefaultCellStyle.BackColor = Color.Yellow
                            ' Exit For leaves only the cell loop, so the remaining rows are still
                            ' checked.
                            Exit For
                        End If
                    End If
                Next
            Next
        Next
        DataGridView2.Invalidate()

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        transfer.Show()
        If TextBox3.Text <> "" Then
            transfer.TextBox4.Text = TextBox3.Text
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Clicks Button11 so that each Timer2 tick reloads the reservation list.
        Button11.PerformClick()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        rezervasyonsorgula.Show()
    End Sub

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        ' TextBox11 holds a number, and its text converts implicitly on each tick. Starting at 3,
        ' the third tick reaches 0, and End stops the program at once, without the Portdinle steps
        ' in the closing handlers.
        TextBox11.Text -= 1
        If TextBox11.Text = 0 Then
            End
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        cagrisorgula.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Show and then Hide loads rehber so that its TextBox6 holds the value the typed password
        ' is compared with. A mismatch closes rehber again.
        rehber.Show()
        rehber.Hide()
        Dim sonuc As String = InputBox("Telefon Rehberi", " Rehbere ulaşmak için lütfen şifrenizi giriniz.")
        If sonuc = rehber.TextBox6.Text Then
            rehber.Show()
        Else
            rehber.Close()
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Does the same as DataGridView2_CellDoubleClick, but also places transfer at the top
        ' right of the screen.
        If rezervasyonid.Text <> "" Then
            transfer.Show()
            transfer.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - transfer.Width - 20, 20)
            ' The id read below, not the current row, which a reload moves to the first row.
            transfer.txtrezid.Text = rezervasyonid.Text
            If transfer.txtrezid.Text <> "" Then
                baglanti.Open()

                Dim komut As New OleDbCommand("SELECT  * FROM rezervasyonlar where rezervasyon_id=? ", baglanti)
                komut.Parameters.AddWithValue("?", CInt(rezervasyonid.Text))
                Dim okuyucu As OleDbDataReader
                okuyucu = komut.ExecuteReader
                ' A reservation deleted since it was picked has no row, and nothing is loaded.
                If Not okuyucu.Read() Then baglanti.Close() : Exit Sub
                Dim telefon = okuyucu.Item("rezervasyon_telefon")
                Dim gun = okuyucu.Item("rezervasyon_gun")
                Dim saat = okuyucu.Item("rezervasyon_saat")
                Dim nereden = okuyucu.Item("rezervasyon_nereden")
                Dim nereye = okuyucu.Item("rezervasyon_nereye")
                Dim fiyat = okuyucu.Item("rezervasyon_fiyat")
                transfer.TextBox4.Text = telefon
                transfer.TextBox4.Enabled = False
                transfer.ComboBox1.Text = nereden
                transfer.ComboBox2.Text = nereye
                transfer.DateTimePicker1.Text = gun
                transfer.DateTimePicker2.Text = saat
                transfer.TextBox1.Text = fiyat
                baglanti.Close()
                transfer.Button1.Text = "Güncelle"
            End If
        End If
    End Sub

    Private Sub HakkındaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HakkındaToolStripMenuItem.Click
        hakkinda.Show()
    End Sub

    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        ' This repeats the customer lookup when arrow keys move the selection. Changing TextBox3
        ' also updates the call count through TextChanged. An empty call list has no current row.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        TextBox2.Text = DataGridView1.CurrentRow.Cells("cagri_no").Value.ToString
        TextBox3.Text = DataGridView1.CurrentRow.Cells("cagri_no").Value.ToString
        ' TextChanged ran on the line above and closed baglanti, so opening it again here is
        ' allowed.
        baglanti.Open()
        Dim ad As New OleDbDataAdapter("select * from musteriler where musteri_telefon like ? ", baglanti)
        ad.SelectCommand.Parameters.AddWithValue("?", TextBox3.Text)
        Dim tablo As New DataTable
        ad.Fill(tablo)
        If TextBox2.Text <> "" Then
            If tablo.Rows.Count <> 0 Then
                Label5.ForeColor = Color.Green
                Label5.Text = "Kayıtlı Müşteri"
                Button7.Text = "Müşteri Görüntüle"
                Label7.Text = tablo.Rows(0).Item(1)
            Else
                Label5.Text = ""
                Label5.ForeColor = Color.Red
                Label5.Text = "Kayıtlı Değil"
                Button7.Text = "Müşteri Kaydet"
                Label7.Text = "-"
            End If
        Else
            Label4.Text = ""
        End If

        baglanti.Close()
    End Sub

    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress

    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown

    End Sub

    Private Sub AyarlarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AyarlarToolStripMenuItem.Click
        ' Opens the ayarlar form.
        ayarlar.Show()
    End Sub
End Class
