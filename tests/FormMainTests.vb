Imports System.Globalization
Imports System.Threading
Imports Xunit

''' <summary>
''' Each test reads module-level state such as strMyName and CurLang, which only Load sets, so every
''' test calls Show to fire Load.
''' </summary>
Public Class FormMainTests

    <Fact>
    Public Sub ShowingMainWindowNamesItAndSetsBackground()
        Using frm As New ETS2MODtest.FormMain
            frm.Show()
            ' strMyName is shared state outside the form, so this also proves Load copied the
            ' title into it.
            Assert.Equal("ETS2MODtest", ETS2MODtest.strMyName)
            Assert.Equal("ETS2MODtest", frm.Text)
            ' This checks the size of the back resource that Load assigned, not the size of the
            ' window.
            Assert.Equal(New Drawing.Size(640, 400), frm.BackgroundImage.Size)
        End Using
    End Sub

    <Fact>
    Public Sub UkrainianFlagChoosesUkrainianAndItsForumAddress()
        Using frm As New ETS2MODtest.FormMain
            frm.Show()
            Dim flags = frm.FlowLayoutPanelLang.Controls.OfType(Of Windows.Forms.Button)()
            ' Load builds one button per ArLang entry, so four means four languages.
            Assert.Equal(4, flags.Count())
            flags.Single(Function(b) b.Tag = ETS2MODtest.LangUA).PerformClick()
            ' A click only stores the button's Tag, so this expects the LangUA tag to be "uk".
            Assert.Equal("uk", ETS2MODtest.CurLang)
            ' The forum resource name uses LangSuffix of the code, so "uk" is expected to resolve
            ' to the scsmodtest_ua resource.
            Assert.Equal(ETS2MODtest.My.Resources.scsmodtest_ua, frm.ForumAddress())
        End Using
    End Sub

    ''' <summary>
    ''' de-DE is not among the supported languages, so it exercises the English fallback.
    ''' </summary>
    <Theory>
    <InlineData("uk-UA", ETS2MODtest.LangUA)>
    <InlineData("de-DE", ETS2MODtest.LangEN)>
    Public Sub StartChoosesUiLanguageElseEnglish(strCulture As String, strLang As String)
        Dim ciOld = Thread.CurrentThread.CurrentUICulture
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(strCulture)
        Try
            Using frm As New ETS2MODtest.FormMain
                frm.Show()
                Assert.Equal(strLang, ETS2MODtest.CurLang)
            End Using
        Finally
            ' Restoring in Finally keeps a failed assertion from leaking the changed culture into
            ' later tests on this thread.
            Thread.CurrentThread.CurrentUICulture = ciOld
        End Try
    End Sub
End Class
