Imports Xunit

Public Class GirisTestleri
    <Fact>
    Sub Giris_SunucununCevabiniGosterir_GirisPenceresiKalir()
        Calistir("", Sub()
                Dim f = Formlar()
                f.Form7.TextBox1.Text = "ali"
                f.Form7.TextBox2.Text = "1234"
                Dim yanit As New Yanit(DialogResult.OK)
                f.Form7.Button1.PerformClick()
                Assert.Equal("Üye Kaydı Bulunamadı", yanit.Metin)
                Bekle(Function() False, 300)
                Assert.True(f.Form7.Visible)
                Assert.False(f.Form1.Visible)
            End Sub, kisitli:=False)
    End Sub

    <Theory>
    <InlineData(1, "ali", "1234")>
    <InlineData(0, "", "")>
    Sub BeniHatirla_KayitliKullaniciyiDoldurur(hatirla As Integer, kadi As String, sifre As String)
        Calistir("update ayarlar set kadi='ali', sifre='1234', hatirla=" & hatirla & ";",
                 Sub()
                Assert.Equal(kadi, Formlar().Form7.TextBox1.Text)
                Assert.Equal(sifre, Formlar().Form7.TextBox2.Text)
            End Sub, kisitli:=False)
    End Sub

    <Fact>
    Sub KisitliKullanim_AnaPencereyiAcar_BesDakikaSayar()
        Calistir("", Sub()
                Dim f = Formlar()
                f.Form7.Button2.PerformClick()
                Assert.False(f.Form7.Visible)
                Assert.Equal("5", f.Form1.TextBox11.Text)
                Assert.True(f.Form1.Timer5.Enabled)
                f.Form1.Timer5.Enabled = False
                Assert.True(Bekle(Function() f.Form1.Visible))
            End Sub, kisitli:=False)
    End Sub
End Class
