' Holds the declarations for the client information form: its controls, the data fields it keeps
' between events, and the clean-up that runs when the form is disposed.
Imports GarleRex.MELVORIXClient
Imports GarleRex.CSubmitInput

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ClientInformation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so the container is released only on
        ' that path; the IsNot Nothing check skips it when no container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the form's own resources are
        ' released on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses, and Friend makes
    ''' them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cmdAdd As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdDelete As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdUpdate As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdClose As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdSave As Janus.Windows.EditControls.UIButton
    Friend WithEvents lbHelpTaxCode As System.Windows.Forms.Label
    Friend WithEvents gexLocation As Janus.Windows.GridEX.GridEX
    Friend WithEvents DistrictTaxAreaCode As GarleRex.DistrictTaxAreaCode
    Friend WithEvents cmb_CLIENT_FILING_TYPE As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lbHelpTaxForm As System.Windows.Forms.Label
    Friend WithEvents msk_CLIENT_AN_4 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents ErrorProviderCLIENT_AN_4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmbState1 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmbState2 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents ToolTipClientInformation As System.Windows.Forms.ToolTip
    Friend WithEvents txt_CLIENT_SIGNER_NAME As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents msk_CLIENT_SIGNER_PHONE As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblCounty As System.Windows.Forms.Label
    Friend WithEvents lblCounty2 As Label

#Region "Variable Declaration"

    ''' <summary>
    ''' Dim at class level makes these three fields Private to the form, so only the form's own code
    ''' can read or change them.
    ''' </summary>
    Dim oDBTools As CDBTools
    Dim oClient As CClient
    Dim strReturnTaxCode As String

#End Region

End Class
