''' <summary>What a user does to a control, raised through the control's own event methods.</summary>
Public Class Ui
    ''' <summary>Leaves the box, as moving on to the next one does.</summary>
    Public Shared Sub Leave(ByVal ctrl As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctrl, {EventArgs.Empty})
    End Sub
End Class
