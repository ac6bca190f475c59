''' <summary>
''' The required boxes of a form: those whose AccessibleName starts with "Need" (Need1, Need2, ...
''' give their order); AccessibleDescription names the box in messages.
''' </summary>
Public Class CControlFunctions
    Private frmHighlight As Form
    Private aNeedControls As New List(Of Control)

    ''' <summary>Marks the form's required boxes and remembers the form.</summary>
    Public Sub SetHighlight(ByVal frm As Form)
        frmHighlight = frm
        aNeedControls = New List(Of Control)
        CollectNeedControls(frm)
        aNeedControls.Sort(Function(a, b) Val(Mid(a.AccessibleName, 5)).CompareTo(Val(Mid(b.AccessibleName, 5))))
        For Each ctrl As Control In aNeedControls
            ctrl.BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CollectNeedControls(ByVal container As Control)
        For Each ctrl As Control In container.Controls
            If (TypeOf ctrl Is TextBoxBase Or TypeOf ctrl Is ComboBox) _
                AndAlso ctrl.AccessibleName IsNot Nothing AndAlso ctrl.AccessibleName.StartsWith("Need") Then
                aNeedControls.Add(ctrl)
            End If
            CollectNeedControls(ctrl)
        Next
    End Sub

    ''' <summary>
    ''' True when every required box holds text; else names the first empty one, puts the focus in
    ''' it and returns False.
    ''' </summary>
    Public Function isTextNull() As Boolean
        For Each ctrl As Control In aNeedControls
            If ctrl.Text.Trim() = "" Then
                MsgBox("Please input " & ctrl.AccessibleDescription, MsgBoxStyle.Exclamation, MessageCaption)
                ctrl.Focus()
                Return False
            End If
        Next
        Return True
    End Function
End Class
