''' <summary>
''' Hosts a web browser whose toolbar, hotspot links and window placement come from My.Settings. The
''' constructor opens Setup on first run, then reads placement and ApplySettings onto the window and
''' loads the start page when enabled. The Setup button reopens the dialog behind an optional
''' password and reapplies the settings only after OK. The handlers read their URLs when clicked.
''' </summary>
Public Class Form1

    Public Sub New()
        InitializeComponent()
        ' ShowDialog blocks until Setup closes, and it comes before ApplySettings so the first-run
        ' choices are already on the window.
        If Not My.Settings.Setup Then Setup.ShowDialog()
        StartPosition = My.Settings.Window_Start_Possition
        ' Location only takes effect when the start position read above is Manual.
        Location = My.Settings.Start_Location
        ApplySettings()
        If My.Settings.Statrup_Home Then WebBrowser1.Navigate(My.Settings.StartUp_URL)
    End Sub

    'Reads the settings onto the window; Setup's OK calls it again.
    Friend Sub ApplySettings()
        BackButton.Visible = My.Settings.Back_Visible
        ForwardButton.Visible = My.Settings.Foward_Visible
        StopButton.Visible = My.Settings.Stop_Visible
        HomeButton.Visible = My.Settings.Home_Visible
        SearchButton.Visible = My.Settings.Search_Visible
        Hotspot1.Text = My.Settings.Hotspot1_Text
        Hotspot2.Text = My.Settings.Hotspot2_Text
        Hotspot3.Text = My.Settings.Hotspot3_Text
        Hotspot4.Text = My.Settings.Hotspot4_Text
        Hotspot1.Visible = My.Settings.Hotspot1_Visible
        Hotspot2.Visible = My.Settings.Hotspot2_Visible
        Hotspot3.Visible = My.Settings.Hotspot3_Visible
        Hotspot4.Visible = My.Settings.Hotspot4_Visible
        HotspotBar.Visible = My.Settings.Learn_Hotspots_Visible
        ' Full screen ignores Window_State; the Else sets a Sizable border again, so turning full
        ' screen off in Setup brings the frame back.
        If My.Settings.IsFullScreen Then
            FormBorderStyle = FormBorderStyle.None
            WindowState = FormWindowState.Maximized
        Else
            FormBorderStyle = FormBorderStyle.Sizable
            WindowState = My.Settings.Window_State
        End If
    End Sub

    Private Sub BackButton_Click(sender As Object, e As EventArgs) Handles BackButton.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ForwardButton_Click(sender As Object, e As EventArgs) Handles ForwardButton.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub StopButton_Click(sender As Object, e As EventArgs) Handles StopButton.Click
        WebBrowser1.Stop()
    End Sub

    ''' <summary>
    ''' Same URL as the start page the constructor loads.
    ''' </summary>
    Private Sub HomeButton_Click(sender As Object, e As EventArgs) Handles HomeButton.Click
        WebBrowser1.Navigate(My.Settings.StartUp_URL)
    End Sub

    Private Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click
        WebBrowser1.GoSearch()
    End Sub

    Private Sub SetupButton_Click(sender As Object, e As EventArgs) Handles SetupButton.Click
        If My.Settings.Uses_Password Then
            Dim answer As String = InputBox("Password:", "Password")
            ' An empty answer, which InputBox also returns on Cancel, is refused.
            If answer = "" OrElse answer <> My.Settings.Password Then
                MsgBox("Wrong password.")
                Return
            End If
        End If
        ' Cancel makes Setup reload the saved settings, so only OK needs the window refreshed.
        If Setup.ShowDialog(Me) = DialogResult.OK Then ApplySettings()
    End Sub

    Private Sub Hotspot1_Click(sender As Object, e As EventArgs) Handles Hotspot1.Click
        ' Hotspot URLs are read at click time, so Setup changes take effect without ApplySettings.
        WebBrowser1.Navigate(My.Settings.Hotspot1_URL)
    End Sub

    Private Sub Hotspot2_Click(sender As Object, e As EventArgs) Handles Hotspot2.Click
        WebBrowser1.Navigate(My.Settings.Hotspot2_URL)
    End Sub

    Private Sub Hotspot3_Click(sender As Object, e As EventArgs) Handles Hotspot3.Click
        WebBrowser1.Navigate(My.Settings.Hotspot3_URL)
    End Sub

    Private Sub Hotspot4_Click(sender As Object, e As EventArgs) Handles Hotspot4.Click
        WebBrowser1.Navigate(My.Settings.Hotspot4_URL)
    End Sub
End Class
