''' <summary>
''' Sets up the main window when it loads: the title comes from the application title and is also
''' kept in shared strMyName, and one flag button is built for each entry of ArLang. The shared
''' CurLang starts from the UI culture's two-letter code, falls back to LangEN, and changes whenever
''' a flag is clicked. ForumAddress then reads CurLang at call time, so the forum link opens the
''' forum resource for the most recently chosen language.
''' </summary>
Public Class FormMain

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        strMyName = My.Application.Info.Title
        Me.Text = strMyName
        Me.BackgroundImage = My.Resources.back
        ArLang = {LangRU, LangFR, LangEN, LangUA}
        CurLang = Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName
        ' Codes that are not in ArLang fall back to English; for example, "de" from de-DE gives an
        ' index of -1, so CurLang becomes LangEN.
        If Array.IndexOf(ArLang, CurLang) < 0 Then CurLang = LangEN
        For Each strLang As String In ArLang
            Dim btnFlag As New Windows.Forms.Button With {.Tag = strLang, .AutoSize = True,
                .Image = My.Resources.ResourceManager.GetObject("ilang_" & LangSuffix(strLang))}
            AddHandler btnFlag.Click, AddressOf Flag_Click
            FlowLayoutPanelLang.Controls.Add(btnFlag)
        Next
    End Sub

    Private Sub Flag_Click(sender As Object, e As EventArgs)
        ' Tag holds the language code that Load stored on the button, so this one handler serves
        ' every flag.
        CurLang = sender.Tag
    End Sub

    Friend Function ForumAddress() As String
        Return My.Resources.ResourceManager.GetString("scsmodtest_" & LangSuffix(CurLang))
    End Function

    Private Sub LinkLabelForum_LinkClicked(sender As Object, e As Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelForum.LinkClicked
        Try
            ' Any failure to open the address is reported through Errors instead of being thrown
            ' out of the event.
            Process.Start(ForumAddress())
        Catch ex As Exception
            Errors(ex.Message)
        End Try
    End Sub
End Class
