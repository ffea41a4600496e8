''' <summary>
''' Builds Form1 from chosen settings and checks that the toolbar, hotspots and window placement
''' follow them.
''' </summary>
Public Class BrowserTests

    <Fact>
    Public Sub WindowShowsTheToolbarAndHotspotSettings()
        StartFrom()
        My.Settings.Search_Visible = False
        My.Settings.Hotspot2_Text = "Mail"
        My.Settings.Hotspot3_Visible = False
        My.Settings.Learn_Hotspots_Visible = False
        Using form As New Form1()
            ' Shown so that Visible reports the values set, since a control on a hidden form reads
            ' as not visible.
            form.Show()
            Assert.True(form.BackButton.Visible)
            Assert.False(form.SearchButton.Visible)
            Assert.True(form.SetupButton.Visible)
            Assert.False(form.HotspotBar.Visible)
            Assert.Equal("Mail", form.Hotspot2.Text)
            ' Available gives the item's own setting, while Visible would also need its strip
            ' shown.
            Assert.True(form.Hotspot1.Available)
            Assert.False(form.Hotspot3.Available)
        End Using
    End Sub

    <Fact>
    Public Sub WindowTakesItsPlaceStateAndFullScreen()
        StartFrom()
        My.Settings.Window_Start_Possition = FormStartPosition.Manual
        My.Settings.Start_Location = New Drawing.Point(120, 80)
        My.Settings.Window_State = FormWindowState.Minimized
        ' Not shown, so the asserts read what the constructor set, with full screen off.
        Using form As New Form1()
            Assert.Equal(FormStartPosition.Manual, form.StartPosition)
            Assert.Equal(New Drawing.Point(120, 80), form.Location)
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
            Assert.Equal(FormBorderStyle.Sizable, form.FormBorderStyle)
        End Using
        ' Only full screen changes; Window_State stays Minimized, so Maximized shows full screen
        ' overriding it.
        My.Settings.IsFullScreen = True
        Using form As New Form1()
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
            Assert.Equal(FormBorderStyle.None, form.FormBorderStyle)
        End Using
    End Sub
End Class
