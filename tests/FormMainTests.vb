Imports Xunit

Public Class FormMainTests

    <Fact>
    Public Sub ShowingMainWindowNamesItAndSetsBackground()
        Using frm As New ETS2MODtest.FormMain
            frm.Show()
            Assert.Equal("ETS2MODtest", ETS2MODtest.strxxMyName)
            Assert.Equal("ETS2MODtest", frm.Text)
            Assert.Equal(New Drawing.Size(640, 400), frm.BackgroundImage.Size)
        End Using
    End Sub
End Class
