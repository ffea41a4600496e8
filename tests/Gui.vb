Friend Module Gui

    'Each test starts from the default settings, with Setup done unless it says otherwise.
    Friend Sub StartFrom(Optional setupDone As Boolean = True)
        My.MyProject.Forms.Setup = Nothing
        'Mono's Reset keeps the saved values of settings not yet loaded, so load them first.
        Dim loaded As Boolean = My.Settings.Setup
        My.Settings.Reset()
        My.Settings.Setup = setupDone
    End Sub

    'Answers the first open form that fits, from a timer on the test's thread, as a user would.
    Friend Function WhenOpen(fits As Func(Of Form, Boolean), answer As Action(Of Form)) As Timer
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Visible AndAlso fits(open) Then
                                           timer.Stop()
                                           answer(open)
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function
End Module
