''' <summary>
''' Drives Setup as a user would: WhenOpen timers find the modal dialog once it is up, edit
''' Hotspot1_Text through its grid and click OK or Cancel, while the test thread waits inside
''' ShowDialog or InputBox.
''' </summary>
Public Class SetupTests

    Private Shared ReadOnly IsSetup As Func(Of Form, Boolean) = Function(form) TypeOf form Is Setup

    'Changes a setting in the open Setup's grid, then clicks OK or Cancel.
    Private Shared Function ChangeHotspot1(clickOK As Boolean) As Action(Of Form)
        Return Sub(form)
                   Dim dialog As Setup = DirectCast(form, Setup)
                   ' The grid holds My.Settings itself, so this edit lands in the shared settings.
                   DirectCast(dialog.PropertyGrid1.SelectedObject, My.MySettings).Hotspot1_Text = "News"
                   If clickOK Then dialog.OK_Button.PerformClick() Else dialog.Cancel_Button.PerformClick()
               End Sub
    End Function

    Private Shared Sub AnswerPassword(answer As String)
        WhenOpen(Function(form) form.Text = "Password",
                 Sub(form)
                     ' Fills the InputBox's text box, then presses its accept button.
                     form.Controls.OfType(Of TextBox)().First().Text = answer
                     form.AcceptButton.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub FirstRunOpensSetupAndItsOkIsShownAtOnce()
        StartFrom(setupDone:=False)
        WhenOpen(IsSetup, ChangeHotspot1(True))
        Using form As New Form1()
            ' A fresh instance shows the flag was saved; Hotspot1 shows ApplySettings ran after
            ' the dialog.
            Assert.True(New My.MySettings().Setup)
            Assert.Equal("News", form.Hotspot1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetupButtonOpensSetupOnlyForTheRightPassword()
        StartFrom()
        My.Settings.Uses_Password = True
        My.Settings.Password = "secret"
        Using form As New Form1()
            form.Show()
            Dim opened As Timer = WhenOpen(IsSetup, ChangeHotspot1(True))
            AnswerPassword("wrong")
            WhenOpen(Function(message) message.GetType().Name = "MessageBoxForm", Sub(message) message.Close())
            form.SetupButton.PerformClick()
            ' The Setup timer stops only after answering, so still enabled means the wrong
            ' password kept Setup closed.
            Assert.True(opened.Enabled)
            AnswerPassword("secret")
            form.SetupButton.PerformClick()
            Assert.False(opened.Enabled)
            Assert.Equal("News", form.Hotspot1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelDropsTheEdits()
        StartFrom()
        Using form As New Form1()
            form.Show()
            WhenOpen(IsSetup, ChangeHotspot1(False))
            form.SetupButton.PerformClick()
            ' Cancel reloaded the settings, so the grid edit is gone and the default text is back.
            Assert.Equal("Google", My.Settings.Hotspot1_Text)
        End Using
    End Sub
End Class
