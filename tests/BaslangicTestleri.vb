Imports Xunit

Public Class BaslangicTestleri
    <Fact>
    Sub AnaPencere_CagrilariVeGelecekRezervasyonlariListeler()
        Dim gelecek As String = DateTime.Now.AddDays(1).ToString("yyyy/MM/dd HH:mm")
        Dim gecmis As String = DateTime.Now.AddDays(-1).ToString("yyyy/MM/dd HH:mm")
        Calistir("insert into cagrilar (cagri_no, cagri_tarih) values ('111', '2026-01-01 10:00:00'), ('222', '2026-01-02 10:00:00');" &
                 "insert into rezervasyonlar (rezervasyon_telefon, rezervasyon_tarih) values ('333', '" & gelecek & "'), ('444', '" & gecmis & "');",
            Sub()
                Dim f = Formlar()
                Dim cagrilar = f.Form1.DataGridView1.Rows
                Assert.Equal(2, cagrilar.Count)
                Assert.Equal("222", cagrilar(0).Cells("cagri_no").Value)
                Assert.Equal("111", cagrilar(1).Cells("cagri_no").Value)
                Assert.Equal(1, f.Form1.DataGridView2.Rows.Count)
                Assert.Equal("333", f.Form1.DataGridView2.Rows(0).Cells("rezervasyon_telefon").Value)
                Dim adresler = Net.Dns.GetHostEntry(Net.Dns.GetHostName()).AddressList.Select(Function(a) a.ToString())
                Assert.Contains(f.Form1.Label3.Text.Replace("IP Adresiniz :", ""), adresler)
            End Sub)
    End Sub

    <Fact>
    Sub Baslangic_CagriKaydini220000SatiraKirpar()
        Calistir("with recursive n(i) as (select 1 union all select i + 1 from n where i < 220005) " &
                 "insert into cagrilar (cagri_no, cagri_tarih) select 'n' || i, '2026-01-01 10:00:00' from n;",
                 Sub()
                Assert.Equal({220000L, 6L}, Vt("select count(*), min(cagri_id) from cagrilar").Rows(0).ItemArray)
                Assert.Equal(700, Formlar().Form1.DataGridView1.Rows.Count)
            End Sub)
    End Sub
End Class
