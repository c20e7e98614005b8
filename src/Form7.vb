Imports System.Data.OleDb

Public Class Form7
    ''' <summary>
    ''' One connection is shared by Load and Button1_Click, and each opens it and closes it again
    ''' around its own use. The ayarlar table holds the saved login settings.
    ''' </summary>
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OleDb.4.0;Data Source=kayit.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    Private Sub Form7_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        baglanti.Open()
        Dim cekdurum = ("SELECT * FROM ayarlar ")
        Dim read = New OleDbCommand(cekdurum, baglanti)
        ' Only the first row returned is read. The updates in Button1_Click always write the row
        ' with ayar_id=1.
        Dim yaz = read.ExecuteReader
        yaz.Read()
        ' ServicePointManager settings apply to the whole process, so the WebClient requests made
        ' later use TLS 1.2 where it applies.
        Net.ServicePointManager.Expect100Continue = True : Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

        ' Once turned on, Resume Next stays in effect for the rest of this procedure. A missing
        ' column or an empty table leaves the variable unset, and execution goes on.
        On Error Resume Next
        Dim durum = (yaz.Item("durum"))
        On Error Resume Next
        Dim kullanici = (yaz.Item("kadi"))
        On Error Resume Next
        Dim sifre = (yaz.Item("sifre"))
        On Error Resume Next
        Dim hatirla = yaz.Item("hatirla")
        ' A stored hatirla of 1 puts the saved user name and password back into the text boxes.
        If hatirla = 1 Then
            On Error Resume Next
            TextBox1.Text = kullanici
            On Error Resume Next
            TextBox2.Text = sifre
        End If

        ' When durum is 0 and the network is up, the stored credentials are sent with
        ' islem=duzelt. The reply is never used.
        If durum = 0 Then 'ilk açılış ise
            If My.Computer.Network.IsAvailable Then
                Dim WebClient As System.Net.WebClient
                WebClient = New System.Net.WebClient
                Dim durumkontrol = WebClient.DownloadString("http://transfer.service.example/baglanti.php?islem=duzelt&kadi=" + kullanici + "&sifre=" + sifre)
            End If


        End If
        baglanti.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If My.Computer.Network.IsAvailable Then
            Dim WebClient As System.Net.WebClient
            WebClient = New System.Net.WebClient
            ' The reply is compared as a number. 0 means no member and 5 means expired. 4 and 1
            ' both save the login and hide this form. 3 means already logged in. Any other value
            ' does nothing.
            Dim kontrol = WebClient.DownloadString("http://transfer.service.example/baglanti.php?islem=uyegiris&kadi=" & TextBox1.Text & "&sifre=" & TextBox2.Text)
            If kontrol = 0 Then 'hiç giriş yoksa (ilk giriş)
                MsgBox("Üye Kaydı Bulunamadı")
            End If
            If kontrol = 5 Then 'hesabın süresi bitmiş sadece dışarıda bekle
                MsgBox("Hesabınızın süresi dolmuş. Transfer Rezervasyonu programını kullanabilmek için ödeme yapmanız gerekiyor. KISITLI KULLANIM'da programı çalıştırabilirsiniz.")
            End If
            If kontrol = 4 Then 'giriş yapmış ancak zaman doldu
                ' TextBox3 carries the remember flag as 1 or 0 and is passed as the hatirla value.
                If CheckBox1.Checked = True Then
                    TextBox3.Text = 1
                Else
                    TextBox3.Text = 0
                End If
                baglanti.Open()
                ' OleDb parameters are matched by position, so the AddWithValue calls must stay in
                ' the order kadi, sifre, hatirla.
                Dim cekmekut = New OleDbCommand("update ayarlar set kadi=?, sifre=?, hatirla=? where ayar_id=1 ", baglanti)
                cekmekut.Parameters.AddWithValue("?", TextBox1.Text)
                cekmekut.Parameters.AddWithValue("?", TextBox2.Text)
                cekmekut.Parameters.AddWithValue("?", TextBox3.Text)
                cekmekut.ExecuteNonQuery()
                baglanti.Close()
                ' Reply 4 sets Portdinle.TextBox3 to 1, while reply 1 sets it to 0. This is the
                ' only difference between the two branches.
                Portdinle.TextBox3.Text = 1
                Me.Hide()
            End If
            If kontrol = 1 Then 'giriş yapmış ve zaman var
                If CheckBox1.Checked = True Then
                    TextBox3.Text = 1
                Else
                    TextBox3.Text = 0
                End If
                baglanti.Open()
                Dim cekmekut = New OleDbCommand("update ayarlar set kadi=?, sifre=?, hatirla=? where ayar_id=1 ", baglanti)
                cekmekut.Parameters.AddWithValue("?", TextBox1.Text)
                cekmekut.Parameters.AddWithValue("?", TextBox2.Text)
                cekmekut.Parameters.AddWithValue("?", TextBox3.Text)
                cekmekut.ExecuteNonQuery()
                baglanti.Close()
                Portdinle.TextBox3.Text = 0
                Me.Hide()
            End If
            If kontrol = 3 Then 'giriş yaptıktan sonra
                MsgBox("Sisteme Zaten Giriş Yapılmış")
            End If
        Else
            MsgBox("İnternet bağlantınız yok.")
        End If

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The timer keeps Form1 hidden while this form is shown and makes Form1 visible once this
        ' form hides.
        If Me.Visible = True Then
            Form1.Visible = False
        Else
            Form1.Visible = True
        End If
    End Sub

    Private Sub Form7_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Errors are ignored so the close still goes ahead if the logout request fails. The End
        ' statement then stops the whole application.
        On Error Resume Next
        ' A logout request with islem=uyecikis is sent only when a user name was entered.
        If Not TextBox1.Text = "" Then
            Dim WebClient As System.Net.WebClient
            WebClient = New System.Net.WebClient
            Dim kontrol = WebClient.DownloadString("http://transfer.service.example/baglanti.php?islem=uyecikis&kadi=" & TextBox1.Text & "&sifre=" & TextBox2.Text)
        End If
        End
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Button2 puts 5 into Form1.TextBox11, the same number the server returns for an expired
        ' account.
        Form1.TextBox11.Text = 5
        Me.Hide()
        Form1.Timer5.Enabled = True
        ' Setting TopMost on and then off brings Form1 to the front without leaving it always on
        ' top.
        Form1.TopMost = True
        Form1.TopMost = False
    End Sub

End Class
