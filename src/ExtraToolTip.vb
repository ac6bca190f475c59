''' <summary>
''' A help text shown by a help label of the client screen; each kind of help derives from this.
''' </summary>
Public MustInherit Class ExtraToolTip
    ''' <summary>
    ''' The field is read-only, so the reference cannot be replaced, but callers can still change
    ''' the settings of this ToolTip.
    ''' </summary>
    Public ReadOnly ToolTip As New ToolTip

    ''' <summary>
    ''' Each subclass supplies the title and the text, and ShowToolTip reads both again on every
    ''' call.
    ''' </summary>
    Protected MustOverride ReadOnly Property HelpTitle() As String
    Protected MustOverride ReadOnly Property HelpText() As String

    ''' <summary>Shows the help text beside the control until the next click or 30 seconds.</summary>
    Public Sub ShowToolTip(ByVal ctrl As Control)
        ToolTip.ToolTipTitle = HelpTitle
        ToolTip.ToolTipIcon = ToolTipIcon.Info
        ' SetToolTip also registers the text for hovering over the control, so it shows again on
        ' hover after the timed balloon closes.
        ToolTip.SetToolTip(ctrl, HelpText)
        ' The offset (ctrl.Width, ctrl.Height) places the tip at the control's bottom-right
        ' corner, and 30000 milliseconds is 30 seconds.
        ToolTip.Show(HelpText, ctrl, ctrl.Width, ctrl.Height, 30000)
    End Sub
End Class

Public Class ExtraToolTipBatchType
    Inherits ExtraToolTip

    Protected Overrides ReadOnly Property HelpTitle() As String
        Get
            Return "Batch Type"
        End Get
    End Property

    Protected Overrides ReadOnly Property HelpText() As String
        Get
            ' Each part is joined with vbCrLf, so the tooltip breaks its lines where the source
            ' lines break.
            Return "The two Batch Type boxes hold the batch type codes printed on the client's" & vbCrLf & _
                   "return form, the first code in the first box and the second in the second box." & vbCrLf & _
                   "Leave them empty when the form shows none."
        End Get
    End Property
End Class

Public Class ExtraToolTipTaxCode
    Inherits ExtraToolTip

    Protected Overrides ReadOnly Property HelpTitle() As String
        Get
            Return "Quarterly District Tax Area Code"
        End Get
    End Property

    Protected Overrides ReadOnly Property HelpText() As String
        Get
            ' The format described here is the one read back by the pattern on the client screen
            ' and by LocalCode: three digits between "(" and "-n)".
            Return "(nnn-1) (nnn-2) (nnn-3) (nnn-4) are the district tax area codes of the location" & vbCrLf & _
                   "in the first, second, third and fourth quarter: nnn is the three-digit code of" & vbCrLf & _
                   "the district (000 where no district tax applies) and the digit after the dash is" & vbCrLf & _
                   "the quarter. The codes follow the ZIP code; click the box to pick them yourself."
        End Get
    End Property
End Class

Public Class ExtraToolTipTaxForm
    Inherits ExtraToolTip

    Protected Overrides ReadOnly Property HelpTitle() As String
        Get
            Return "Tax Form"
        End Get
    End Property

    Protected Overrides ReadOnly Property HelpText() As String
        Get
            ' The 401-GS note matches the save check that refuses the fuel seller form for filing
            ' types 3 and 4. The single-location rule for 401-EZ matches the rule that blocks
            ' added locations when the tax form contains "E".
            Return "401-A: the regular sales and use tax return." & vbCrLf & _
                   "401-EZ: the short return, for a client with a single location only." & vbCrLf & _
                   "401-GS: the return of a fuel seller (not for annual filers)." & vbCrLf & _
                   "Sch. B: the county allocation schedule." & vbCrLf & _
                   "Sch. T: Schedule T, filed with the return where it applies to the client." & vbCrLf & _
                   "Sch.A - Multi District Sales: Schedule A for sales in several districts."
        End Get
    End Property
End Class
