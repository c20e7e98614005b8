Imports System.IO
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Runs a test as the program runs: on a UI thread of its own (My.Forms' default instances are per
''' thread, so each test gets fresh forms), in culture tr-TR, in a folder holding a fresh kayit.mdb.
''' </summary>
Friend Module Ortam
    Function Formlar() As Global.Transfer.My.MyProject.MyForms
        Return Global.Transfer.My.MyProject.Forms
    End Function

    ''' <summary>Prepares the database with hazirlik, loads Form1 (and so the login window) and, with
    ''' kisitli, enters restricted use; then runs govde. The 5-minute end is stopped before it can
    ''' reach End, and closing Form1 frees the call listener's port.</summary>
    Sub Calistir(hazirlik As String, govde As Action, Optional kisitli As Boolean = True)
        Dim hata As Exception = Nothing
        Dim parcacik As New Thread(
            Sub()
                Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("tr-TR")
                Dim klasor As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
                Directory.CreateDirectory(klasor)
                Directory.SetCurrentDirectory(klasor)
                Vt(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "kayit.sql")) & hazirlik)
                Dim f = Formlar()
                ' An exception in a handler fails the test instead of waiting in Mono's error dialog.
                Dim yakala As ThreadExceptionEventHandler = Sub(s, e) hata = If(hata, e.Exception)
                AddHandler Application.ThreadException, yakala
                Try
                    f.Form1.Show()
                    If kisitli Then
                        f.Form7.Button2.PerformClick()
                        f.Form1.Timer5.Enabled = False
                        Bekle(Function() f.Form1.Visible)
                    End If
                    govde()
                Catch ex As Exception
                    hata = If(hata, ex)
                Finally
                    f.Form1.Timer5.Enabled = False
                    f.Form7.Timer1.Enabled = False
                    f.Form7.Hide()
                    ' Application.OpenForms spans the threads: the test's forms close, all but the
                    ' login window, whose closing would end the process.
                    For Each acik As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                        If Not TypeOf acik Is Global.Transfer.Form7 Then acik.Close()
                    Next
                    RemoveHandler Application.ThreadException, yakala
                End Try
            End Sub)
        parcacik.SetApartmentState(ApartmentState.STA)
        parcacik.Start()
        parcacik.Join()
        If hata IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(hata).Throw()
    End Sub

    ''' <summary>Runs sql on kayit.mdb in the current folder and returns what it selects.</summary>
    Function Vt(sql As String) As DataTable
        Using baglanti As New SqliteConnection("Data Source=kayit.mdb")
            Dim tablo As New DataTable
            Dim adaptor As New SqliteDataAdapter(sql, baglanti)
            adaptor.Fill(tablo)
            Return tablo
        End Using
    End Function

    ''' <summary>Lets the form's events and timers run until kosul holds or 5 seconds pass.</summary>
    Function Bekle(kosul As Func(Of Boolean), Optional ms As Integer = 5000) As Boolean
        Dim son As DateTime = DateTime.Now.AddMilliseconds(ms)
        Do Until kosul() OrElse DateTime.Now > son
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return kosul()
    End Function

    ''' <summary>Picks a grid's row as a mouse click does: the current cell moves, then MouseUp.</summary>
    Sub Tikla(tablo As DataGridView, satir As Integer)
        tablo.CurrentCell = tablo.Rows(satir).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Olay(tablo, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    ''' <summary>The headers of a grid's visible columns, in order.</summary>
    Function Basliklar(tablo As DataGridView) As String()
        Return tablo.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText).ToArray()
    End Function

    ''' <summary>Raises a control's protected event method (OnMouseUp, OnKeyUp ...), as a user's input does.</summary>
    Sub Olay(kontrol As Control, yontem As String, e As EventArgs)
        kontrol.GetType().GetMethod(yontem, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(kontrol, {e})
    End Sub
End Module

''' <summary>
''' Answers the next modal dialog (MsgBox, InputBox) from a timer started before the click, as a user
''' would: types yazi into an input box, then closes it with cevap. Metin is the message it showed.
''' </summary>
Friend Class Yanit
    Public Metin As String
    Private WithEvents zamanlayici As New System.Windows.Forms.Timer With {.Interval = 100}
    Private ReadOnly cevap As DialogResult, yazi As String

    Sub New(cevap As DialogResult, Optional yazi As String = Nothing)
        Me.cevap = cevap
        Me.yazi = yazi
        zamanlayici.Start()
    End Sub

    Private Sub Tik(sender As Object, e As EventArgs) Handles zamanlayici.Tick
        For Each f As Form In Application.OpenForms
            If f.Modal Then
                zamanlayici.Stop()
                Dim alan = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Metin = If(alan Is Nothing, f.Text, CStr(alan.GetValue(f)))
                For Each c As Control In f.Controls
                    If TypeOf c Is TextBox AndAlso yazi IsNot Nothing Then c.Text = yazi
                Next
                f.DialogResult = cevap
                Exit For
            End If
        Next
    End Sub
End Class
