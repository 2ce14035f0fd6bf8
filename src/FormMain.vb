Public Class FormMain

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        strxxMyName = My.Application.Info.Title
        Me.Text = strxxMyName
        Me.BackgroundImage = My.Resources.back
    End Sub
End Class
