''' <summary>
''' Runs the application, closes its main window from a timer, and checks the window showed the edit
''' and exit saved it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheBrowserAsMainFormAndSavesSettingsOnExit()
        StartFrom()
        My.Settings.Hotspot1_Text = "News"
        Dim shown As Form1 = Nothing
        WhenOpen(Function(form) TypeOf form Is Form1,
                 Sub(form)
                     shown = form
                     form.Close()
                 End Sub)
        My.Application.Run(New String() {})
        Assert.Equal("News", shown.Hotspot1.Text)
        Assert.Equal("News", New My.MySettings().Hotspot1_Text)
    End Sub
End Class
