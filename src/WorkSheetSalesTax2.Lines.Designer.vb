Partial Class WorkSheetSalesTax2
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents txt_SALETAX_LINE_59_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_59 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_SALETAX_LINE_64_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_64 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txt_SALETAX_LINE_65_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_66_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_67_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_68_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_65 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_66 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_67 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_68 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_1_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_2 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_2_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_50_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_50 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_51_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_51 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_52_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_52 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_53_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_53 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_54_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_54 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_55_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_55 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_90_A As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_90 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdAddDuductionsA As Janus.Windows.EditControls.UIButton
End Class
