<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SettingsTests

    <Fact>
    Public Sub SaveKeepsTheDefaultsOfUnchangedSettings()
        Dim first As New My.MySettings()
        first.Reset()
        first.Hotspot1_Text = "News"
        first.Save()
        ' A fresh instance reads what Save wrote: the changed value, and defaults rather than
        ' empty values for untouched settings.
        Dim second As New My.MySettings()
        Assert.Equal("News", second.Hotspot1_Text)
        Assert.Equal("Youtube", second.Hotspot2_Text)
        Assert.Equal("http://google.com/", second.StartUp_URL)
        Assert.Equal(New Drawing.Point(0, 0), second.Start_Location)
    End Sub
End Class
