''' <summary>Raises events on real controls, as a user's click or mouse press would.</summary>
Module Ui
    Public Sub Raise(control As Control, method As String, args As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {args})
    End Sub

    Public Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Runs check once the modal dialog that action opens is up; check closes it.</summary>
    Public Sub WhileModal(action As Action, check As Action)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   check()
                               End Sub
        timer.Start()
        action()
    End Sub
End Module
