Public Class hakkinda

    Private Sub hakkinda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Text = "Sürüm " & My.Application.Info.Version.ToString()
    End Sub
End Class
