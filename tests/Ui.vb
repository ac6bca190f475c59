''' <summary>What a user does to a control, raised through the control's own event methods.</summary>
Public Class Ui
    ''' <summary>Leaves the box, as moving on to the next one does.</summary>
    Public Shared Sub Leave(ByVal ctrl As Control)
        Raise(ctrl, "OnLeave")
    End Sub

    ''' <summary>Raises the event behind a protected On... method, e.g. "OnDropDown".</summary>
    Public Shared Sub Raise(ByVal ctrl As Control, ByVal method As String)
        Dim t As Type = ctrl.GetType()
        Dim m As Reflection.MethodInfo = Nothing
        While m Is Nothing
            m = t.GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
            t = t.BaseType
        End While
        m.Invoke(ctrl, {EventArgs.Empty})
    End Sub
End Class
