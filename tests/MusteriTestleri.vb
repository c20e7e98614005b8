Imports Xunit

Public Class MusteriTestleri
    <Fact>
    Sub MusteriKaydet_AnaPencereKayitliGosterir_GuncelleAyniSatiri()
        Calistir("insert into cagrilar (cagri_no, cagri_tarih) values ('0555', '2026-01-01 10:00:00');",
                 Sub()
                Dim f = Formlar()
                Tikla(f.Form1.DataGridView1, 0)
                Assert.Equal("Müşteri Kaydet", f.Form1.Button7.Text)
                f.Form1.Button7.PerformClick()
                Assert.Equal("Kaydet", f.musteri.Button1.Text)
                f.musteri.TextBox1.Text = "Ali Veli"
                f.musteri.Button1.PerformClick()
                Assert.Equal("Kayıtlı Müşteri", f.Form1.Label5.Text)
                Assert.Equal("Ali Veli", f.Form1.Label7.Text)
                Assert.Equal("Müşteri Görüntüle", f.Form1.Button7.Text)
                f.Form1.Button7.PerformClick()
                Assert.Equal("Ali Veli", f.musteri.TextBox1.Text)
                Assert.Equal("Güncelle", f.musteri.Button1.Text)
                f.musteri.TextBox1.Text = "Ali Can"
                f.musteri.Button1.PerformClick()
                Assert.Equal("Ali Can", f.Form1.Label7.Text)
                Dim tablo = Vt("select musteri_adsoyad, musteri_telefon from musteriler")
                Assert.Equal(1, tablo.Rows.Count)
                Assert.Equal({"Ali Can", "0555"}, tablo.Rows(0).ItemArray)
            End Sub)
    End Sub

    Private Shared Function RehberAcik() As Boolean
        Return Application.OpenForms.OfType(Of Global.Transfer.rehber)().Any(Function(r) r.Visible)
    End Function

    <Fact>
    Sub Rehber_SifreyleAcilir_AramaDaraltir()
        Calistir("update ayarlar set sifre='gizli'; insert into musteriler (musteri_adsoyad, musteri_telefon) values ('Ali Veli', '0555'), ('Ayşe Kaya', '0544');",
                 Sub()
                Dim f = Formlar()
                Dim yanit As New Yanit(DialogResult.OK, "yanlis")
                f.Form1.Button4.PerformClick()
                Assert.NotNull(yanit.Metin)
                Assert.False(RehberAcik())
                yanit = New Yanit(DialogResult.OK, "gizli")
                f.Form1.Button4.PerformClick()
                Assert.True(RehberAcik())
                Assert.Equal(2, f.rehber.DataGridView1.Rows.Count)
                f.rehber.TextBox1.Text = "Ayşe"
                Assert.Equal(1, f.rehber.DataGridView1.Rows.Count)
                Assert.Equal("0544", f.rehber.DataGridView1.Rows(0).Cells("musteri_telefon").Value)
                Assert.Equal({"Ad Soyad", "Telefon No"}, Basliklar(f.rehber.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Sub Ayarlar_GosterirKaydeder_RehberYeniSifreyiSorar()
        Calistir("update ayarlar set kadi='ali', sifre='eski', hatirla=1;",
                 Sub()
                Dim f = Formlar()
                f.Form1.AyarlarToolStripMenuItem.PerformClick()
                Assert.Equal("ali", f.ayarlar.TextBox1.Text)
                Assert.Equal("eski", f.ayarlar.TextBox2.Text)
                Assert.True(f.ayarlar.CheckBox1.Checked)
                f.ayarlar.TextBox2.Text = "yeni"
                f.ayarlar.CheckBox1.Checked = False
                f.ayarlar.Button1.PerformClick()
                Assert.Equal({"ali", "yeni", 0L}, Vt("select kadi, sifre, hatirla from ayarlar").Rows(0).ItemArray)
                Dim yanit As New Yanit(DialogResult.OK, "yeni")
                f.Form1.Button4.PerformClick()
                Assert.True(RehberAcik())
            End Sub)
    End Sub

    <Fact>
    Sub Hakkinda_MenudenAcilir()
        Calistir("", Sub()
                Dim f = Formlar()
                f.Form1.HakkındaToolStripMenuItem.PerformClick()
                Assert.True(f.hakkinda.Visible)
                Assert.Equal("Transfer Rezervasyonu", f.hakkinda.Label1.Text)
                Assert.StartsWith("Sürüm 1.0", f.hakkinda.Label2.Text)
            End Sub)
    End Sub
End Class
