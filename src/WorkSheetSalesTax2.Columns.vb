' Keeps a sales-tax worksheet's C-column boxes equal to the sum of the matching base and `_A`
' boxes, and lets the caller enable or disable groups of line boxes as a set. The constructor
' fills the `aNumericEditBox` table with every top-level numeric edit box, keyed by control name.
' The value-change handler and both enable routines find boxes by building names into that table.
' Two buttons open a deductions dialog that edits a detail text and a line-90 total for column A
' or column B, then write both back only when the dialog returns OK.
Partial Public Class WorkSheetSalesTax2
    Inherits System.Windows.Forms.UserControl

    Dim aFieldsofSaleTax() As String = {"1_A", "2_A", _
                     "50_A", "51_A", "52_A", "53_A", "54_A", "55_A", _
                     "90_A", "1_C", "2_C", "50_C", "51_C", "52_C", "53_C", "54_C", "55_C", "90_C"}
    Dim aFieldsofSaleTaxEZSR() As String = {"56", "62", _
                        "57", _
                        "58", _
                        "59", _
                        "56_A", "62_A", _
                        "57_A", _
                        "58_A", _
                        "59_A", _
                        "56_C", "62_C", _
                        "57_C", _
                        "58_C", _
                        "59_C", "64", "65", "66", "67", "68", "64_A", "65_A", _
                        "66_A", _
                        "67_A", _
                        "68_A", "64_C", "65_C", _
                        "66_C", _
                        "67_C", _
                        "68_C"}

    Private Sub cmdAddDuductionsA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDuductionsA.Click
        Dim frm_AddOtherDeductions As New AddOtherDeductions
        frm_AddOtherDeductions.Text = "Add other Deductions to Column A"    ' changes to the title here
        ' The dialog starts from the current detail text and line-90 total, so earlier entries can
        ' be edited rather than retyped.
        frm_AddOtherDeductions.OtherDeductions = txt_TAXRETURN_OTHER_A.Text
        frm_AddOtherDeductions.TotalOtherDeductions = txt_SALETAX_LINE_90_A.Text
        ' Both boxes are updated only on OK, so cancelling leaves them unchanged.
        If frm_AddOtherDeductions.ShowDialog() = DialogResult.OK Then
            txt_SALETAX_LINE_90_A.Text = frm_AddOtherDeductions.TotalOtherDeductions
            txt_TAXRETURN_OTHER_A.Text = frm_AddOtherDeductions.OtherDeductions
        End If
        ' Forms shown with `ShowDialog` are not disposed when closed, so this releases it.
        frm_AddOtherDeductions.Dispose()
        ' Moves focus on to the column B button.
        cmdAddDuductionsB.Focus()
    End Sub

    ''' <summary>
    ''' Same as the column A handler, but it uses the unsuffixed line-90 box and detail box.
    ''' </summary>
    Private Sub cmdAddDuductionsB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDuductionsB.Click
        Dim frm_AddOtherDeductions As New AddOtherDeductions
        frm_AddOtherDeductions.Text = "Add other Deductions to Column B"    ' changes to the title here
        frm_AddOtherDeductions.OtherDeductions = txt_TAXRETURN_OTHER.Text
        frm_AddOtherDeductions.TotalOtherDeductions = txt_SALETAX_LINE_90.Text
        If frm_AddOtherDeductions.ShowDialog() = DialogResult.OK Then
            txt_SALETAX_LINE_90.Text = frm_AddOtherDeductions.TotalOtherDeductions
            txt_TAXRETURN_OTHER.Text = frm_AddOtherDeductions.OtherDeductions
        End If
        frm_AddOtherDeductions.Dispose()
        txt_TAXRETURN_ROUNDING.Focus()
    End Sub

    ''' <summary>
    ''' Every line edited here has a matching `_C` box, so one handler serves them all.
    ''' </summary>
    Private Sub txt_SALETAX_LINE_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_SALETAX_LINE_56.ValueChanged, txt_SALETAX_LINE_56_A.ValueChanged, txt_SALETAX_LINE_62.ValueChanged, txt_SALETAX_LINE_62_A.ValueChanged, _
txt_SALETAX_LINE_57.ValueChanged, txt_SALETAX_LINE_57_A.ValueChanged, txt_SALETAX_LINE_58_A.ValueChanged, txt_SALETAX_LINE_58.ValueChanged, txt_SALETAX_LINE_59_A.ValueChanged, txt_SALETAX_LINE_59.ValueChanged, _
txt_SALETAX_LINE_64_A.ValueChanged, txt_SALETAX_LINE_64.ValueChanged, txt_SALETAX_LINE_65_A.ValueChanged, txt_SALETAX_LINE_66_A.ValueChanged, txt_SALETAX_LINE_67_A.ValueChanged, txt_SALETAX_LINE_68_A.ValueChanged, _
txt_SALETAX_LINE_65.ValueChanged, txt_SALETAX_LINE_66.ValueChanged, txt_SALETAX_LINE_67.ValueChanged, txt_SALETAX_LINE_68.ValueChanged, txt_SALETAX_LINE_1.ValueChanged, txt_SALETAX_LINE_1_A.ValueChanged, _
txt_SALETAX_LINE_2.ValueChanged, txt_SALETAX_LINE_2_A.ValueChanged, txt_SALETAX_LINE_50_A.ValueChanged, txt_SALETAX_LINE_50.ValueChanged, txt_SALETAX_LINE_51_A.ValueChanged, txt_SALETAX_LINE_51.ValueChanged, _
txt_SALETAX_LINE_52_A.ValueChanged, txt_SALETAX_LINE_52.ValueChanged, txt_SALETAX_LINE_53_A.ValueChanged, txt_SALETAX_LINE_53.ValueChanged, txt_SALETAX_LINE_54_A.ValueChanged, txt_SALETAX_LINE_54.ValueChanged, _
txt_SALETAX_LINE_55_A.ValueChanged, txt_SALETAX_LINE_55.ValueChanged, txt_SALETAX_LINE_90_A.ValueChanged, txt_SALETAX_LINE_90.ValueChanged
        ' Value changes raised before the constructor fills the table, such as those set during
        ' `InitializeComponent`, are ignored.
        If aNumericEditBox.Count = 0 Then Exit Sub
        ' Removing `_A` gives the base name for either box of the pair, for example
        ' `txt_SALETAX_LINE_56_A` becomes `txt_SALETAX_LINE_56`.
        Dim strTxt As String = DirectCast(sender, Janus.Windows.GridEX.EditControls.NumericEditBox).Name.Replace("_A", "")
        ' The C box receives the base box plus the `_A` box, for example 100 plus 25 gives 125 in
        ' `txt_SALETAX_LINE_56_C`.
        DirectCast(aNumericEditBox(strTxt & "_C"), Janus.Windows.GridEX.EditControls.NumericEditBox).Value = _
            DirectCast(aNumericEditBox(strTxt), Janus.Windows.GridEX.EditControls.NumericEditBox).Value + DirectCast(aNumericEditBox(strTxt & "_A"), Janus.Windows.GridEX.EditControls.NumericEditBox).Value
    End Sub
    ''' <summary>
    ''' Lookup table from control name to numeric edit box, used by the handler above and by both
    ''' enable routines.
    ''' </summary>
    Public aNumericEditBox As New Hashtable
    ''' <summary>
    ''' Scans only direct children of this control, so boxes inside nested containers are not
    ''' registered.
    ''' </summary>
    Public Sub ProcessControls()
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Janus.Windows.GridEX.EditControls.NumericEditBox Then
                aNumericEditBox.Add(ctrl.Name, ctrl)
            End If
        Next
    End Sub
    ''' <summary>
    ''' The table is filled after `InitializeComponent` because the boxes exist only from then on.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Janus.Windows.GridEX.EditControls.NumericEditBox Then
                aNumericEditBox.Add(ctrl.Name, ctrl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enables or disables the listed `_A` and `_C` line boxes together with the column A
    ''' deductions button.
    ''' </summary>
    Public Sub EnabledSomeFields(ByVal bValue As Boolean)
        For Each strValue As String In aFieldsofSaleTax
            DirectCast(aNumericEditBox("txt_SALETAX_LINE_" & strValue), Janus.Windows.GridEX.EditControls.NumericEditBox).Enabled = bValue
        Next
        cmdAddDuductionsA.Enabled = bValue
    End Sub
    ''' <summary>
    ''' Enables or disables every line box listed for that group, in all three columns.
    ''' </summary>
    Public Sub EnabledSomeFieldsEZSR(ByVal bValue As Boolean)
        For Each strValue As String In aFieldsofSaleTaxEZSR
            DirectCast(aNumericEditBox("txt_SALETAX_LINE_" & strValue), Janus.Windows.GridEX.EditControls.NumericEditBox).Enabled = bValue
        Next
    End Sub
End Class
