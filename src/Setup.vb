''' <summary>
''' Lets the user edit every setting through a grid bound to My.Settings; Cancel reloads the saved
''' values to drop grid edits.
''' </summary>
Public Class Setup

    Private Sub Setup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = My.Settings
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Set before Save so the stored flag stops the constructor's first-run dialog.
        My.Settings.Setup = True
        My.Settings.Save()
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        My.Settings.Reload()
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class
