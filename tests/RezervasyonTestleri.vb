Imports Xunit

''' <summary>
''' Each test seeds the reservations table, then drives the forms by clicking their buttons and
''' setting their controls. It checks the outcome in two places: the grids and controls the user
''' sees, and the rows read back with SQL.
''' </summary>
Public Class RezervasyonTestleri
    ''' <summary>
    ''' Builds one insert statement by splicing the values into the SQL text. The moment is stored
    ''' three ways: as "yyyy/MM/dd HH:mm", as the day alone in "dd/MM/yyyy", and as the time alone
    ''' in "HH:mm". A 14:30 start therefore stores "14:30" as its time. In these custom formats "/"
    ''' is the culture's date separator. Each statement ends in ";", so several can be joined into
    ''' one seed string, as the list test does.
    ''' </summary>
    Private Shared Function Rezervasyon(telefon As String, tarih As DateTime) As String
        Return String.Format("insert into rezervasyonlar (rezervasyon_telefon, rezervasyon_tarih, rezervasyon_gun, rezervasyon_saat, rezervasyon_nereden, rezervasyon_nereye, rezervasyon_fiyat) values ('{0}', '{1}', '{2}', '{3}', 'Otel', 'Havalimanı', '100');",
                             telefon, tarih.ToString("yyyy/MM/dd HH:mm"), tarih.ToString("dd/MM/yyyy"), tarih.ToString("HH:mm"))
    End Function

    ''' <summary>
    ''' Reads the phone cell of every row in display order, so the assertions that use it check
    ''' order as well as content.
    ''' </summary>
    Private Shared Function Telefonlar(tablo As DataGridView) As String()
        Return tablo.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("rezervasyon_telefon").Value)).ToArray()
    End Function

    <Fact>
    Sub YeniRezervasyon_AnaPenceredeGorunur_DuzeltAyniSatiriGunceller()
        Calistir("", Sub()
                Dim f = Formlar()
                Dim yarin As DateTime = DateTime.Today.AddDays(1)
                f.Form1.Button1.PerformClick()
                f.transfer.TextBox4.Text = "0555"
                f.transfer.ComboBox1.Text = "Havalimanı"
                f.transfer.ComboBox2.Text = "Otel"
                ' The date comes from the first picker and the time of day from the second, so the
                ' saved reservation is tomorrow at 14:30.
                f.transfer.DateTimePicker1.Value = yarin
                f.transfer.DateTimePicker2.Value = yarin.AddHours(14).AddMinutes(30)
                f.transfer.TextBox1.Text = "250"
                f.transfer.Button1.PerformClick()
                Dim satir = f.Form1.DataGridView2.Rows(0)
                ' Exactly one row shows that saving added a single reservation.
                Assert.Equal(1, f.Form1.DataGridView2.Rows.Count)
                ' The expected values are listed in the same order as the column names, so each
                ' displayed cell is matched to its own column.
                Assert.Equal({yarin.ToString("dd/MM/yyyy"), "14:30", "Havalimanı", "Otel", "250"},
                             {"rezervasyon_gun", "rezervasyon_saat", "rezervasyon_nereden", "rezervasyon_nereye", "rezervasyon_fiyat"}.Select(Function(s) satir.Cells(s).Value))
                ' Düzelt acts on the row last clicked, so the click must come before Button8.
                Tikla(f.Form1.DataGridView2, 0)
                f.Form1.Button8.PerformClick()
                Assert.Equal("0555", f.transfer.TextBox4.Text)
                ' In edit mode the phone box is locked, so the phone that identifies the
                ' reservation cannot change.
                Assert.False(f.transfer.TextBox4.Enabled)
                Assert.Equal("Havalimanı", f.transfer.ComboBox1.Text)
                ' The first picker's date and the second picker's time of day are recombined to
                ' check that the original moment was restored.
                Assert.Equal(yarin.AddHours(14).AddMinutes(30), f.transfer.DateTimePicker1.Value.Date + f.transfer.DateTimePicker2.Value.TimeOfDay)
                Assert.Equal("Güncelle", f.transfer.Button1.Text)
                f.transfer.TextBox1.Text = "300"
                f.transfer.Button1.PerformClick()
                Dim tablo = Vt("select rezervasyon_fiyat, rezervasyon_telefon from rezervasyonlar")
                ' A single stored row after saving shows the edit replaced the reservation instead
                ' of inserting another.
                Assert.Equal(1, tablo.Rows.Count)
                Assert.Equal("300", tablo.Rows(0)(0))
                Assert.Equal("300", f.Form1.DataGridView2.Rows(0).Cells("rezervasyon_fiyat").Value)
                ' The next reservation starts fresh.
                f.Form1.Button12.PerformClick()
                Assert.True(f.transfer.TextBox4.Enabled)
                Assert.Equal("Kaydet", f.transfer.Button1.Text)
                ' After the 60-second reload moves the current row, Düzelt still saves the clicked one.
                f.transfer.Close()
                ' A second reservation one day later gives the list two rows to choose between.
                Vt(Rezervasyon("0444", yarin.AddDays(1)))
                f.Form1.Button11.PerformClick()
                Tikla(f.Form1.DataGridView2, 1)
                ' This reload, made after the click, is what can move the grid's current row away
                ' from the clicked one.
                f.Form1.Button11.PerformClick()
                f.Form1.Button8.PerformClick()
                f.transfer.Button1.PerformClick()
                ' Both phones remain, in insertion order, which shows the save went to 0444 and
                ' did not overwrite 0555.
                Assert.Equal({"0555", "0444"}, Vt("select rezervasyon_telefon from rezervasyonlar order by rezervasyon_id").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
                ' A reservation deleted elsewhere since the list loaded opens nothing to update.
                Tikla(f.Form1.DataGridView2, 0)
                Vt("delete from rezervasyonlar")
                ' Raises a double-click on column 1 of row 0 after the stored rows are gone. A
                ' caption still reading "Kaydet" means no reservation was loaded for update.
                Olay(f.Form1.DataGridView2, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                Assert.Equal("Kaydet", f.transfer.Button1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub BosTelefon_KaydetmezVeSoyler()
        Calistir("", Sub()
                Dim f = Formlar()
                f.Form1.Button1.PerformClick()
                ' The test reads the message text through yanit; a non-null Metin means a message
                ' was shown.
                Dim yanit As New Yanit(DialogResult.OK)
                f.transfer.Button1.PerformClick()
                Assert.NotNull(yanit.Metin)
                ' No stored rows means an empty phone blocks the save.
                Assert.Equal(0, Vt("select * from rezervasyonlar").Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Sub EklenenKonumTransferdeSunulur_SilinceGider()
        Calistir("", Sub()
                Dim f = Formlar()
                f.Form1.KonumlarToolStripMenuItem.PerformClick()
                f.konumlar.TextBox1.Text = "Havalimanı"
                f.konumlar.Button1.PerformClick()
                ' The locations grid shows only the one "Konum" heading.
                Assert.Equal({"Konum"}, Basliklar(f.konumlar.DataGridView1))
                f.Form1.Button1.PerformClick()
                ' The transfer form's source box offers exactly the one saved location.
                Assert.Equal({"Havalimanı"}, f.transfer.ComboBox1.Items.Cast(Of String)())
                f.transfer.Close()
                ' Setting the current cell selects the row that Button2 then deletes.
                f.konumlar.DataGridView1.CurrentCell = f.konumlar.DataGridView1.Rows(0).Cells("konum_adi")
                f.konumlar.Button2.PerformClick()
                f.Form1.Button1.PerformClick()
                ' Reopening the transfer form after the delete leaves the source box with no
                ' items.
                Assert.Empty(f.transfer.ComboBox1.Items)
            End Sub)
    End Sub

    <Fact>
    Sub Sil_YalnizSeciliRezervasyonu_EvetDenince()
        Calistir(Rezervasyon("0555", DateTime.Now.AddDays(1)), Sub()
                Dim f = Formlar()
                ' The answer is No. With no row clicked, Button9 shows no message at all.
                Dim yanit As New Yanit(DialogResult.No)
                f.Form1.Button9.PerformClick()
                Assert.Null(yanit.Metin)
                Tikla(f.Form1.DataGridView2, 0)
                f.Form1.Button9.PerformClick()
                ' Once a row is clicked a confirmation appears, but answering No keeps the row.
                Assert.NotNull(yanit.Metin)
                Assert.Equal(1, f.Form1.DataGridView2.Rows.Count)
                yanit = New Yanit(DialogResult.Yes)
                f.Form1.Button9.PerformClick()
                ' Answering Yes removes the row from both the grid and the table.
                Assert.Equal(0, f.Form1.DataGridView2.Rows.Count)
                Assert.Equal(0, Vt("select * from rezervasyonlar").Rows.Count)
                ' Düzelt on the deleted reservation loads nothing, and the list still reloads.
                f.Form1.Button8.PerformClick()
                Assert.Equal("Kaydet", f.transfer.Button1.Text)
                f.Form1.Button11.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Sub RezervasyonListesi_Yenilenir_GecmisDuser_BugunkulerSariBoyanir()
        ' 23:59 today keeps the reservation later in the day than the test run, so it counts as
        ' today's and upcoming.
        Dim bugun As DateTime = DateTime.Today.AddHours(23).AddMinutes(59)
        Calistir(Rezervasyon("0555", bugun) & Rezervasyon("0444", bugun.AddDays(1)), Sub()
                Dim f = Formlar()
                f.Form1.Button11.PerformClick()
                f.Form1.Button11.PerformClick()
                ' Listed by date: today's 0555 comes before tomorrow's 0444.
                Assert.Equal({"0555", "0444"}, Telefonlar(f.Form1.DataGridView2))
                ' The condition never holds, so this waits out the whole timeout before the
                ' colours are checked.
                Bekle(Function() False, 1500)
                Assert.Equal(Drawing.Color.Yellow, f.Form1.DataGridView2.Rows(0).DefaultCellStyle.BackColor)
                Assert.NotEqual(Drawing.Color.Yellow, f.Form1.DataGridView2.Rows(1).DefaultCellStyle.BackColor)
                ' Uses the same timestamp format as the seeds and moves 0555 to yesterday.
                Vt("update rezervasyonlar set rezervasyon_tarih = '" & DateTime.Now.AddDays(-1).ToString("yyyy/MM/dd HH:mm") & "' where rezervasyon_telefon = '0555'")
                f.Form1.Button11.PerformClick()
                ' After a reload the now-past reservation drops out of the list.
                Assert.Equal({"0444"}, Telefonlar(f.Form1.DataGridView2))
            End Sub)
    End Sub

    <Fact>
    Sub RezervasyonSorgula_Listeler_Arar_HepsiniGosterir_Siler()
        Dim simdi As DateTime = DateTime.Now
        ' Three reservations: two upcoming and one in the past.
        Calistir(Rezervasyon("0532111", simdi.AddDays(2)) & Rezervasyon("0544222", simdi.AddDays(1)) & Rezervasyon("0532333", simdi.AddDays(-1)),
                 Sub()
                Dim f = Formlar()
                f.Form1.Button2.PerformClick()
                Dim s = f.rezervasyonsorgula
                Dim sutunlar = Basliklar(s.DataGridView1)
                ' The default list leaves out the past 0532333 and sorts by date, so day+1 comes
                ' before day+2.
                Assert.Equal({"0544222", "0532111"}, Telefonlar(s.DataGridView1))
                s.TextBox1.Text = "0532"
                ' The filter also matches the past reservation, and its two matches are not in
                ' date order.
                Assert.Equal({"0532111", "0532333"}, Telefonlar(s.DataGridView1))
                Assert.Equal(sutunlar, Basliklar(s.DataGridView1))
                s.Button3.PerformClick()
                ' Button3 shows every reservation in insertion order, past ones included.
                Assert.Equal({"0532111", "0544222", "0532333"}, Telefonlar(s.DataGridView1))
                Assert.Equal(sutunlar, Basliklar(s.DataGridView1))
                ' The delete button is enabled only once a row has been clicked.
                Assert.False(s.Button2.Enabled)
                Tikla(s.DataGridView1, 0)
                Assert.True(s.Button2.Enabled)
                Dim yanit As New Yanit(DialogResult.Yes)
                s.Button2.PerformClick()
                Assert.NotNull(yanit.Metin)
                ' Deleting 0532111 returns the grid to the default upcoming list, which is why
                ' 0532333 is no longer shown.
                Assert.Equal({"0544222"}, Telefonlar(s.DataGridView1))
                Assert.Equal(2, Vt("select * from rezervasyonlar").Rows.Count)
                Assert.Equal(sutunlar, Basliklar(s.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Sub RezervasyonSorgula_CiftTiklamaDuzeltmeyeAcar()
        Calistir(Rezervasyon("0532111", DateTime.Today.AddDays(1).AddHours(9)),
                 Sub()
                Dim f = Formlar()
                f.Form1.Button2.PerformClick()
                Tikla(f.rezervasyonsorgula.DataGridView1, 0)
                Olay(f.rezervasyonsorgula.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                Assert.Equal("0532111", f.transfer.TextBox4.Text)
                Assert.Equal("Güncelle", f.transfer.Button1.Text)
                ' Only the time changes; the first picker keeps the reservation's own date.
                f.transfer.DateTimePicker2.Value = DateTime.Today.AddHours(10)
                f.transfer.Button1.PerformClick()
                Assert.Equal("10:00", Vt("select rezervasyon_saat from rezervasyonlar").Rows(0)(0))
                ' The main window's grid shows the new time too, so updating from this form also
                ' refreshes the main list.
                Assert.Equal("10:00", f.Form1.DataGridView2.Rows(0).Cells("rezervasyon_saat").Value)
                ' A reservation deleted elsewhere since it was listed opens nothing, and the form still lists.
                Vt("delete from rezervasyonlar")
                Olay(f.rezervasyonsorgula.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                ' A caption still reading "Kaydet" means the double-click on the deleted
                ' reservation loaded nothing.
                Assert.Equal("Kaydet", f.transfer.Button1.Text)
                f.rezervasyonsorgula.Button3.PerformClick()
                ' Button3 still lists after the failed open, and the grid comes back empty.
                Assert.Empty(Telefonlar(f.rezervasyonsorgula.DataGridView1))
            End Sub)
    End Sub
End Class
