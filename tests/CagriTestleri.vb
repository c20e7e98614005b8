Imports Xunit

Public Class CagriTestleri
    Const Cagrilar As String = "insert into cagrilar (cagri_no, cagri_tarih) values ('0555', '2026-01-01 10:00:00'), ('0555', '2026-01-02 10:00:00'), ('0444', '2026-01-03 10:00:00');"

    <Fact>
    Sub GelenCagri_KaydedilirVeAnaPencereninBasindaGosterilir()
        Calistir(Cagrilar & "insert into musteriler (musteri_adsoyad, musteri_telefon) values ('Ali Veli', '0444');", Sub()
                Dim f = Formlar()
                ' The name of a customer picked before must not stay beside an unknown caller.
                Tikla(f.Form1.DataGridView1, 0)
                Assert.Equal("Ali Veli", f.Form1.Label7.Text)
                ArayanNumara.Gonder("0555", 5000)
                Assert.True(Bekle(Function() f.Form1.DataGridView1.Rows.Count = 4))
                Assert.Equal("0555", f.Form1.DataGridView1.Rows(0).Cells("cagri_no").Value)
                Assert.Equal("0555", f.Form1.TextBox3.Text)
                Assert.Equal("3 kez aramış.", f.Form1.Label4.Text)
                Assert.Equal("Kayıtlı Değil", f.Form1.Label5.Text)
                Assert.Equal("-", f.Form1.Label7.Text)
                Assert.Equal(3, Vt("select * from cagrilar where cagri_no = '0555'").Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Sub SuresiBitenHesaptaCagriAlinmaz_KapanistaPortBirakilir()
        Calistir("", Sub()
                Dim f = Formlar()
                ' A key in the empty call list looks nothing up.
                Olay(f.Form1.DataGridView1, "OnKeyUp", New KeyEventArgs(Keys.Down))
                f.Portdinle.TextBox3.Text = "1"
                ArayanNumara.Gonder("0555", 5000)
                Bekle(Function() False, 1000)
                Assert.Equal(0, Vt("select * from cagrilar").Rows.Count)
                ' The sockets bound on this machine: port 5000 is 1388 in hex.
                Assert.Contains(":1388 ", IO.File.ReadAllText("/proc/net/udp"))
                ' Closing the main window clicks Portdinle's Button1, which stops the listener.
                f.Form1.Close()
                Assert.DoesNotContain(":1388 ", IO.File.ReadAllText("/proc/net/udp"))
            End Sub)
    End Sub

    <Fact>
    Sub CagriSecmek_SayiyiVeMusteriDurumunuGosterir()
        Calistir(Cagrilar & "insert into musteriler (musteri_adsoyad, musteri_telefon) values ('Ali Veli', '0555');",
                 Sub()
                Dim f = Formlar()
                Tikla(f.Form1.DataGridView1, 1)
                Assert.Equal("0555", f.Form1.TextBox3.Text)
                Assert.Equal("2 kez aramış.", f.Form1.Label4.Text)
                Assert.Equal("Kayıtlı Müşteri", f.Form1.Label5.Text)
                Assert.Equal("Ali Veli", f.Form1.Label7.Text)
                Assert.Equal("Müşteri Görüntüle", f.Form1.Button7.Text)
                ' The arrow keys move the selection, and KeyUp looks the new row up.
                f.Form1.DataGridView1.CurrentCell = f.Form1.DataGridView1.Rows(0).Cells("cagri_no")
                Olay(f.Form1.DataGridView1, "OnKeyUp", New KeyEventArgs(Keys.Up))
                Assert.Equal("0444", f.Form1.TextBox3.Text)
                Assert.Equal("1 kez aramış.", f.Form1.Label4.Text)
                Assert.Equal("Kayıtlı Değil", f.Form1.Label5.Text)
                Assert.Equal("Müşteri Kaydet", f.Form1.Button7.Text)
                Assert.Equal("-", f.Form1.Label7.Text)
                ' A double-click on the call opens a reservation for its number.
                Olay(f.Form1.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                Assert.Equal("0444", f.transfer.TextBox4.Text)
                ' Numara Kopyala
                f.Form1.Button6.PerformClick()
                Assert.Equal("0444", Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Sub CagriSorgula_EnYeniOnce_NumaraParcasiylaSuzer()
        Calistir(Cagrilar, Sub()
                Dim f = Formlar()
                f.Form1.Button3.PerformClick()
                Dim satirlar = f.cagrisorgula.DataGridView1.Rows
                Assert.Equal({"0444", "0555", "0555"}, satirlar.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("cagri_no").Value))
                f.cagrisorgula.TextBox1.Text = "55"
                Assert.Equal({"0555", "0555"}, f.cagrisorgula.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("cagri_no").Value))
                Assert.Equal({"Telefon No", "Tarih"}, Basliklar(f.cagrisorgula.DataGridView1))
            End Sub)
    End Sub
End Class
