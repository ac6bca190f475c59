<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkSheetSalesTax1
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdAddDuductions = New Janus.Windows.EditControls.UIButton
        Me.txt_TAXRETURN_ROUNDING = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_SALETAX_LINE_90 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_68 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_67 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_66 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_65 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_64 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_63 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_59 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_58 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_57 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_62 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_56 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_55 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_54 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_53 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_52 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_51 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_50 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_2 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_1 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lbSalesTaxRoundingAdjustment = New System.Windows.Forms.Label
        Me.txt_TAXRETURN_OTHER = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.lbSeeInstruction = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.lbSalesTaxIncludedOnLine1 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lbTotalGrossSales = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.UIGBLastPeriodSaleTax1 = New Janus.Windows.EditControls.UIGroupBox
        Me.NumericEditBox1 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox2 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox3 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox4 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox5 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox6 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox7 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox8 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox9 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox10 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox11 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.UIGBLastPeriodSaleTax2 = New Janus.Windows.EditControls.UIGroupBox
        Me.NumericEditBox12 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox13 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox14 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox15 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox16 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox17 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox18 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox19 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox20 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        CType(Me.UIGBLastPeriodSaleTax1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UIGBLastPeriodSaleTax1.SuspendLayout()
        CType(Me.UIGBLastPeriodSaleTax2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UIGBLastPeriodSaleTax2.SuspendLayout()
        Me.SuspendLayout()
        'cmdAddDuductions
        Me.cmdAddDuductions.Appearance = Janus.Windows.UI.Appearance.Office2007
        Me.cmdAddDuductions.HighlightActiveButton = False
        Me.cmdAddDuductions.Location = New System.Drawing.Point(840, 285)
        Me.cmdAddDuductions.Name = "cmdAddDuductions"
        Me.cmdAddDuductions.ShowFocusRectangle = False
        Me.cmdAddDuductions.Size = New System.Drawing.Size(134, 23)
        Me.cmdAddDuductions.TabIndex = 222
        Me.cmdAddDuductions.Text = "Change other deductions"
        Me.cmdAddDuductions.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        'txt_TAXRETURN_ROUNDING
        Me.txt_TAXRETURN_ROUNDING.Location = New System.Drawing.Point(874, 312)
        Me.txt_TAXRETURN_ROUNDING.MaxLength = 2
        Me.txt_TAXRETURN_ROUNDING.Name = "txt_TAXRETURN_ROUNDING"
        Me.txt_TAXRETURN_ROUNDING.Size = New System.Drawing.Size(100, 21)
        Me.txt_TAXRETURN_ROUNDING.TabIndex = 223
        Me.txt_TAXRETURN_ROUNDING.Tag = "TAXRETURN-ROUNDING"
        Me.txt_TAXRETURN_ROUNDING.Text = "0"
        Me.txt_TAXRETURN_ROUNDING.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_TAXRETURN_ROUNDING.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_90
        Me.txt_SALETAX_LINE_90.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_90.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_90.Location = New System.Drawing.Point(874, 258)
        Me.txt_SALETAX_LINE_90.MaxLength = 10
        Me.txt_SALETAX_LINE_90.Name = "txt_SALETAX_LINE_90"
        Me.txt_SALETAX_LINE_90.ReadOnly = True
        Me.txt_SALETAX_LINE_90.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_90.TabIndex = 269
        Me.txt_SALETAX_LINE_90.TabStop = False
        Me.txt_SALETAX_LINE_90.Tag = "SALETAX-LINE_90"
        Me.txt_SALETAX_LINE_90.Text = "0"
        Me.txt_SALETAX_LINE_90.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_90.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_68
        Me.txt_SALETAX_LINE_68.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_68.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_68.Location = New System.Drawing.Point(874, 231)
        Me.txt_SALETAX_LINE_68.MaxLength = 10
        Me.txt_SALETAX_LINE_68.Name = "txt_SALETAX_LINE_68"
        Me.txt_SALETAX_LINE_68.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_68.TabIndex = 220
        Me.txt_SALETAX_LINE_68.Tag = "SALETAX-LINE_68"
        Me.txt_SALETAX_LINE_68.Text = "0"
        Me.txt_SALETAX_LINE_68.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_68.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_67
        Me.txt_SALETAX_LINE_67.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_67.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_67.Location = New System.Drawing.Point(874, 204)
        Me.txt_SALETAX_LINE_67.MaxLength = 10
        Me.txt_SALETAX_LINE_67.Name = "txt_SALETAX_LINE_67"
        Me.txt_SALETAX_LINE_67.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_67.TabIndex = 219
        Me.txt_SALETAX_LINE_67.Tag = "SALETAX-LINE_67"
        Me.txt_SALETAX_LINE_67.Text = "0"
        Me.txt_SALETAX_LINE_67.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_67.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_66
        Me.txt_SALETAX_LINE_66.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_66.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_66.Location = New System.Drawing.Point(874, 177)
        Me.txt_SALETAX_LINE_66.MaxLength = 10
        Me.txt_SALETAX_LINE_66.Name = "txt_SALETAX_LINE_66"
        Me.txt_SALETAX_LINE_66.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_66.TabIndex = 218
        Me.txt_SALETAX_LINE_66.Tag = "SALETAX-LINE_66"
        Me.txt_SALETAX_LINE_66.Text = "0"
        Me.txt_SALETAX_LINE_66.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_66.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_65
        Me.txt_SALETAX_LINE_65.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_65.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_65.Location = New System.Drawing.Point(874, 150)
        Me.txt_SALETAX_LINE_65.MaxLength = 10
        Me.txt_SALETAX_LINE_65.Name = "txt_SALETAX_LINE_65"
        Me.txt_SALETAX_LINE_65.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_65.TabIndex = 217
        Me.txt_SALETAX_LINE_65.Tag = "SALETAX-LINE_65"
        Me.txt_SALETAX_LINE_65.Text = "0"
        Me.txt_SALETAX_LINE_65.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_65.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_64
        Me.txt_SALETAX_LINE_64.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_64.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_64.Location = New System.Drawing.Point(874, 123)
        Me.txt_SALETAX_LINE_64.MaxLength = 10
        Me.txt_SALETAX_LINE_64.Name = "txt_SALETAX_LINE_64"
        Me.txt_SALETAX_LINE_64.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_64.TabIndex = 216
        Me.txt_SALETAX_LINE_64.Tag = "SALETAX-LINE_64"
        Me.txt_SALETAX_LINE_64.Text = "0"
        Me.txt_SALETAX_LINE_64.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_64.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_63
        Me.txt_SALETAX_LINE_63.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_63.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_63.Location = New System.Drawing.Point(874, 96)
        Me.txt_SALETAX_LINE_63.MaxLength = 10
        Me.txt_SALETAX_LINE_63.Name = "txt_SALETAX_LINE_63"
        Me.txt_SALETAX_LINE_63.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_63.TabIndex = 215
        Me.txt_SALETAX_LINE_63.Tag = "SALETAX-LINE_63"
        Me.txt_SALETAX_LINE_63.Text = "0"
        Me.txt_SALETAX_LINE_63.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_63.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_59
        Me.txt_SALETAX_LINE_59.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_59.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_59.Location = New System.Drawing.Point(874, 37)
        Me.txt_SALETAX_LINE_59.MaxLength = 10
        Me.txt_SALETAX_LINE_59.Name = "txt_SALETAX_LINE_59"
        Me.txt_SALETAX_LINE_59.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_59.TabIndex = 214
        Me.txt_SALETAX_LINE_59.Tag = "SALETAX-LINE_59"
        Me.txt_SALETAX_LINE_59.Text = "0"
        Me.txt_SALETAX_LINE_59.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_59.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_58
        Me.txt_SALETAX_LINE_58.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_58.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_58.Location = New System.Drawing.Point(874, 10)
        Me.txt_SALETAX_LINE_58.MaxLength = 10
        Me.txt_SALETAX_LINE_58.Name = "txt_SALETAX_LINE_58"
        Me.txt_SALETAX_LINE_58.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_58.TabIndex = 213
        Me.txt_SALETAX_LINE_58.Tag = "SALETAX-LINE_58"
        Me.txt_SALETAX_LINE_58.Text = "0"
        Me.txt_SALETAX_LINE_58.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_58.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_57
        Me.txt_SALETAX_LINE_57.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_57.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_57.Location = New System.Drawing.Point(376, 312)
        Me.txt_SALETAX_LINE_57.MaxLength = 10
        Me.txt_SALETAX_LINE_57.Name = "txt_SALETAX_LINE_57"
        Me.txt_SALETAX_LINE_57.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_57.TabIndex = 212
        Me.txt_SALETAX_LINE_57.Tag = "SALETAX-LINE_57"
        Me.txt_SALETAX_LINE_57.Text = "0"
        Me.txt_SALETAX_LINE_57.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_57.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_62
        Me.txt_SALETAX_LINE_62.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_62.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_62.Location = New System.Drawing.Point(376, 285)
        Me.txt_SALETAX_LINE_62.MaxLength = 10
        Me.txt_SALETAX_LINE_62.Name = "txt_SALETAX_LINE_62"
        Me.txt_SALETAX_LINE_62.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_62.TabIndex = 211
        Me.txt_SALETAX_LINE_62.Tag = "SALETAX-LINE_62"
        Me.txt_SALETAX_LINE_62.Text = "0"
        Me.txt_SALETAX_LINE_62.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_62.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_56
        Me.txt_SALETAX_LINE_56.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_56.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_56.Location = New System.Drawing.Point(376, 258)
        Me.txt_SALETAX_LINE_56.MaxLength = 10
        Me.txt_SALETAX_LINE_56.Name = "txt_SALETAX_LINE_56"
        Me.txt_SALETAX_LINE_56.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_56.TabIndex = 210
        Me.txt_SALETAX_LINE_56.Tag = "SALETAX-LINE_56"
        Me.txt_SALETAX_LINE_56.Text = "0"
        Me.txt_SALETAX_LINE_56.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_56.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_55
        Me.txt_SALETAX_LINE_55.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_55.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_55.Location = New System.Drawing.Point(376, 231)
        Me.txt_SALETAX_LINE_55.MaxLength = 10
        Me.txt_SALETAX_LINE_55.Name = "txt_SALETAX_LINE_55"
        Me.txt_SALETAX_LINE_55.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_55.TabIndex = 209
        Me.txt_SALETAX_LINE_55.Tag = "SALETAX-LINE_55"
        Me.txt_SALETAX_LINE_55.Text = "0"
        Me.txt_SALETAX_LINE_55.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_55.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_54
        Me.txt_SALETAX_LINE_54.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_54.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_54.Location = New System.Drawing.Point(376, 204)
        Me.txt_SALETAX_LINE_54.MaxLength = 10
        Me.txt_SALETAX_LINE_54.Name = "txt_SALETAX_LINE_54"
        Me.txt_SALETAX_LINE_54.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_54.TabIndex = 208
        Me.txt_SALETAX_LINE_54.Tag = "SALETAX-LINE_54"
        Me.txt_SALETAX_LINE_54.Text = "0"
        Me.txt_SALETAX_LINE_54.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_54.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_53
        Me.txt_SALETAX_LINE_53.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_53.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_53.Location = New System.Drawing.Point(376, 177)
        Me.txt_SALETAX_LINE_53.MaxLength = 10
        Me.txt_SALETAX_LINE_53.Name = "txt_SALETAX_LINE_53"
        Me.txt_SALETAX_LINE_53.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_53.TabIndex = 207
        Me.txt_SALETAX_LINE_53.Tag = "SALETAX-LINE_53"
        Me.txt_SALETAX_LINE_53.Text = "0"
        Me.txt_SALETAX_LINE_53.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_53.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_52
        Me.txt_SALETAX_LINE_52.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_52.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_52.Location = New System.Drawing.Point(376, 150)
        Me.txt_SALETAX_LINE_52.MaxLength = 10
        Me.txt_SALETAX_LINE_52.Name = "txt_SALETAX_LINE_52"
        Me.txt_SALETAX_LINE_52.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_52.TabIndex = 206
        Me.txt_SALETAX_LINE_52.Tag = "SALETAX-LINE_52"
        Me.txt_SALETAX_LINE_52.Text = "0"
        Me.txt_SALETAX_LINE_52.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_52.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_51
        Me.txt_SALETAX_LINE_51.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_51.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_51.Location = New System.Drawing.Point(376, 123)
        Me.txt_SALETAX_LINE_51.MaxLength = 10
        Me.txt_SALETAX_LINE_51.Name = "txt_SALETAX_LINE_51"
        Me.txt_SALETAX_LINE_51.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_51.TabIndex = 205
        Me.txt_SALETAX_LINE_51.Tag = "SALETAX-LINE_51"
        Me.txt_SALETAX_LINE_51.Text = "0"
        Me.txt_SALETAX_LINE_51.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_51.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_50
        Me.txt_SALETAX_LINE_50.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_50.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_50.Location = New System.Drawing.Point(376, 96)
        Me.txt_SALETAX_LINE_50.MaxLength = 10
        Me.txt_SALETAX_LINE_50.Name = "txt_SALETAX_LINE_50"
        Me.txt_SALETAX_LINE_50.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_50.TabIndex = 204
        Me.txt_SALETAX_LINE_50.Tag = "SALETAX-LINE_50"
        Me.txt_SALETAX_LINE_50.Text = "0"
        Me.txt_SALETAX_LINE_50.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_50.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_2
        Me.txt_SALETAX_LINE_2.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_2.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_2.Location = New System.Drawing.Point(376, 37)
        Me.txt_SALETAX_LINE_2.MaxLength = 11
        Me.txt_SALETAX_LINE_2.Name = "txt_SALETAX_LINE_2"
        Me.txt_SALETAX_LINE_2.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_2.TabIndex = 203
        Me.txt_SALETAX_LINE_2.Tag = "SALETAX-LINE_2"
        Me.txt_SALETAX_LINE_2.Text = "0"
        Me.txt_SALETAX_LINE_2.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'txt_SALETAX_LINE_1
        Me.txt_SALETAX_LINE_1.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.txt_SALETAX_LINE_1.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.txt_SALETAX_LINE_1.Location = New System.Drawing.Point(376, 10)
        Me.txt_SALETAX_LINE_1.MaxLength = 11
        Me.txt_SALETAX_LINE_1.Name = "txt_SALETAX_LINE_1"
        Me.txt_SALETAX_LINE_1.Size = New System.Drawing.Size(100, 21)
        Me.txt_SALETAX_LINE_1.TabIndex = 202
        Me.txt_SALETAX_LINE_1.Tag = "SALETAX-LINE_1"
        Me.txt_SALETAX_LINE_1.Text = "0"
        Me.txt_SALETAX_LINE_1.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.txt_SALETAX_LINE_1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'lbSalesTaxRoundingAdjustment
        Me.lbSalesTaxRoundingAdjustment.AutoSize = True
        Me.lbSalesTaxRoundingAdjustment.BackColor = System.Drawing.Color.Transparent
        Me.lbSalesTaxRoundingAdjustment.Cursor = System.Windows.Forms.Cursors.Help
        Me.lbSalesTaxRoundingAdjustment.Location = New System.Drawing.Point(702, 320)
        Me.lbSalesTaxRoundingAdjustment.Name = "lbSalesTaxRoundingAdjustment"
        Me.lbSalesTaxRoundingAdjustment.Size = New System.Drawing.Size(166, 13)
        Me.lbSalesTaxRoundingAdjustment.TabIndex = 266
        Me.lbSalesTaxRoundingAdjustment.Text = "Sales Tax Rounding Adjustment :"
        'txt_TAXRETURN_OTHER
        Me.txt_TAXRETURN_OTHER.BackColor = System.Drawing.SystemColors.Info
        Me.txt_TAXRETURN_OTHER.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.txt_TAXRETURN_OTHER.Location = New System.Drawing.Point(587, 283)
        Me.txt_TAXRETURN_OTHER.MaxLength = 255
        Me.txt_TAXRETURN_OTHER.Name = "txt_TAXRETURN_OTHER"
        Me.txt_TAXRETURN_OTHER.Size = New System.Drawing.Size(224, 19)
        Me.txt_TAXRETURN_OTHER.TabIndex = 221
        Me.txt_TAXRETURN_OTHER.Tag = "TAXRETURN-OTHER"
        Me.txt_TAXRETURN_OTHER.Visible = False
        Me.txt_TAXRETURN_OTHER.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Location = New System.Drawing.Point(845, 266)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 13)
        Me.Label60.TabIndex = 265
        Me.Label60.Text = "90."
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(527, 266)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(316, 13)
        Me.Label59.TabIndex = 264
        Me.Label59.Text = "SECTION C. Other Full Deductions/Exemptions Schedule"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(577, 239)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(293, 13)
        Me.Label55.TabIndex = 201
        Me.Label55.Text = "RACEHORSE BREEDING STOCK..............................68."
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(556, 239)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 13)
        Me.Label56.TabIndex = 263
        Me.Label56.Text = "(6)"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Location = New System.Drawing.Point(579, 212)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(291, 13)
        Me.Label57.TabIndex = 262
        Me.Label57.Text = "TIMBER HARVESTING EQUIPMENT AND MACH............67."
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(556, 212)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 13)
        Me.Label58.TabIndex = 261
        Me.Label58.Text = "(5)"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(579, 185)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(291, 13)
        Me.Label51.TabIndex = 260
        Me.Label51.Text = "DIESEL FUEL USED IN FARMING AND FOOD ..............66."
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(556, 185)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(24, 13)
        Me.Label52.TabIndex = 259
        Me.Label52.Text = "(4)"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(578, 158)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(292, 13)
        Me.Label53.TabIndex = 258
        Me.Label53.Text = "FARM EQUIPMENT.............................................65."
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(556, 158)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(24, 13)
        Me.Label54.TabIndex = 257
        Me.Label54.Text = "(3)"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(576, 131)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(294, 13)
        Me.Label34.TabIndex = 256
        Me.Label34.Text = "TELEPRODUCTION EQUIPMENT..............................64."
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(556, 131)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 13)
        Me.Label35.TabIndex = 255
        Me.Label35.Text = "(2)"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(575, 104)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(295, 13)
        Me.Label49.TabIndex = 254
        Me.Label49.Text = "MANUFACTURING EQUIPMENT...............................63."
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(556, 104)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 13)
        Me.Label50.TabIndex = 253
        Me.Label50.Text = "(1)"
        'lbSeeInstruction
        Me.lbSeeInstruction.AutoSize = True
        Me.lbSeeInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lbSeeInstruction.Cursor = System.Windows.Forms.Cursors.Help
        Me.lbSeeInstruction.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSeeInstruction.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lbSeeInstruction.Location = New System.Drawing.Point(822, 72)
        Me.lbSeeInstruction.Name = "lbSeeInstruction"
        Me.lbSeeInstruction.Size = New System.Drawing.Size(97, 13)
        Me.lbSeeInstruction.TabIndex = 252
        Me.lbSeeInstruction.Text = "see instructions"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(527, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(299, 13)
        Me.Label47.TabIndex = 251
        Me.Label47.Text = "SECTION B. Partial Deductions/Exemptions Schedule"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(566, 45)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(306, 13)
        Me.Label43.TabIndex = 250
        Me.Label43.Text = "CASH DISCOUNT ON TAXABLE SALES..........................59."
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(545, 45)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 13)
        Me.Label44.TabIndex = 249
        Me.Label44.Text = "(d)"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(564, 18)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(309, 13)
        Me.Label45.TabIndex = 248
        Me.Label45.Text = "RETURNED TAXABLE MERCHANDISE............................58."
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(527, 18)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 247
        Me.Label46.Text = "10.(c)"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(29, 72)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(282, 13)
        Me.Label42.TabIndex = 246
        Me.Label42.Text = "SECTION A. Full Deductions/Exemptions Schedule"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(68, 320)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(296, 13)
        Me.Label36.TabIndex = 245
        Me.Label36.Text = "COSTS OF TAX-PAID PURCHASE RESOLD PRIOR..........57."
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(47, 320)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 13)
        Me.Label37.TabIndex = 244
        Me.Label37.Text = "(b)"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(84, 293)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(280, 13)
        Me.Label38.TabIndex = 243
        Me.Label38.Text = "BAD DEBT LENDER LOSSES................................62."
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(63, 293)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 13)
        Me.Label39.TabIndex = 242
        Me.Label39.Text = "(2)"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(84, 266)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(280, 13)
        Me.Label40.TabIndex = 241
        Me.Label40.Text = "BAD DEBT LOSSES ON TAXABLE SALES..................56."
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(29, 266)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 13)
        Me.Label41.TabIndex = 240
        Me.Label41.Text = "10.(a)(1)"
        'lbSalesTaxIncludedOnLine1
        Me.lbSalesTaxIncludedOnLine1.AutoSize = True
        Me.lbSalesTaxIncludedOnLine1.BackColor = System.Drawing.Color.Transparent
        Me.lbSalesTaxIncludedOnLine1.Cursor = System.Windows.Forms.Cursors.Help
        Me.lbSalesTaxIncludedOnLine1.Location = New System.Drawing.Point(44, 239)
        Me.lbSalesTaxIncludedOnLine1.Name = "lbSalesTaxIncludedOnLine1"
        Me.lbSalesTaxIncludedOnLine1.Size = New System.Drawing.Size(320, 13)
        Me.lbSalesTaxIncludedOnLine1.TabIndex = 239
        Me.lbSalesTaxIncludedOnLine1.Text = "SALES TAX (If any) INCLUDED ON LINE 1.........................55."
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(29, 239)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(17, 13)
        Me.Label27.TabIndex = 238
        Me.Label27.Text = "9."
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(43, 212)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(321, 13)
        Me.Label28.TabIndex = 237
        Me.Label28.Text = "SALES IN INTERSTATE OR FOREIGN COMMERCE................54."
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(29, 212)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 13)
        Me.Label29.TabIndex = 236
        Me.Label29.Text = "8."
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(45, 185)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(319, 13)
        Me.Label30.TabIndex = 235
        Me.Label30.Text = "SALES TO THE UNITED STATES GOVERNMENT...................53."
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(29, 185)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 13)
        Me.Label31.TabIndex = 234
        Me.Label31.Text = "7."
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(43, 158)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(321, 13)
        Me.Label32.TabIndex = 233
        Me.Label32.Text = "NONTAXABLE LABOR (Repair and installation)....................52."
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(29, 158)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 13)
        Me.Label33.TabIndex = 232
        Me.Label33.Text = "6."
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(42, 131)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(322, 13)
        Me.Label22.TabIndex = 231
        Me.Label22.Text = "NONTAXABLE SALES FOR FOOD PRODUCTS......................51."
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(29, 131)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 13)
        Me.Label23.TabIndex = 230
        Me.Label23.Text = "5."
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(42, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(322, 13)
        Me.Label24.TabIndex = 229
        Me.Label24.Text = "SALES TO OTHER RETAILER.........................................50."
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(29, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 13)
        Me.Label25.TabIndex = 228
        Me.Label25.Text = "4."
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(41, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(323, 13)
        Me.Label20.TabIndex = 227
        Me.Label20.Text = "PURCHASES SUBJECT TO USE TAX...................................2."
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(29, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 13)
        Me.Label21.TabIndex = 226
        Me.Label21.Text = "2."
        'lbTotalGrossSales
        Me.lbTotalGrossSales.AutoSize = True
        Me.lbTotalGrossSales.BackColor = System.Drawing.Color.Transparent
        Me.lbTotalGrossSales.Cursor = System.Windows.Forms.Cursors.Help
        Me.lbTotalGrossSales.Location = New System.Drawing.Point(41, 18)
        Me.lbTotalGrossSales.Name = "lbTotalGrossSales"
        Me.lbTotalGrossSales.Size = New System.Drawing.Size(323, 13)
        Me.lbTotalGrossSales.TabIndex = 225
        Me.lbTotalGrossSales.Text = "TOTAL (gross) SALES...................................................1."
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(29, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 13)
        Me.Label18.TabIndex = 224
        Me.Label18.Text = "1."
        'UIGBLastPeriodSaleTax1
        Me.UIGBLastPeriodSaleTax1.BackColor = System.Drawing.SystemColors.Info
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox1)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox2)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox3)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox4)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox5)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox6)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox7)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox8)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox9)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox10)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.NumericEditBox11)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label81)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label17)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label66)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label75)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label80)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label15)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label16)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label13)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label14)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label12)
        Me.UIGBLastPeriodSaleTax1.Controls.Add(Me.Label11)
        Me.UIGBLastPeriodSaleTax1.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoCaption
        Me.UIGBLastPeriodSaleTax1.Location = New System.Drawing.Point(242, 1)
        Me.UIGBLastPeriodSaleTax1.Name = "UIGBLastPeriodSaleTax1"
        Me.UIGBLastPeriodSaleTax1.Size = New System.Drawing.Size(131, 339)
        Me.UIGBLastPeriodSaleTax1.TabIndex = 270
        Me.UIGBLastPeriodSaleTax1.Tag = "Exclude"
        Me.UIGBLastPeriodSaleTax1.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.UIGBLastPeriodSaleTax1.TextOffset = 0
        Me.UIGBLastPeriodSaleTax1.Visible = False
        Me.UIGBLastPeriodSaleTax1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        'NumericEditBox1
        Me.NumericEditBox1.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox1.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox1.Location = New System.Drawing.Point(25, 311)
        Me.NumericEditBox1.MaxLength = 10
        Me.NumericEditBox1.Name = "NumericEditBox1"
        Me.NumericEditBox1.ReadOnly = True
        Me.NumericEditBox1.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox1.TabIndex = 103
        Me.NumericEditBox1.Tag = "SALETAX-LINE_57"
        Me.NumericEditBox1.Text = "0"
        Me.NumericEditBox1.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox2
        Me.NumericEditBox2.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox2.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox2.Location = New System.Drawing.Point(25, 284)
        Me.NumericEditBox2.MaxLength = 10
        Me.NumericEditBox2.Name = "NumericEditBox2"
        Me.NumericEditBox2.ReadOnly = True
        Me.NumericEditBox2.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox2.TabIndex = 102
        Me.NumericEditBox2.Tag = "SALETAX-LINE_62"
        Me.NumericEditBox2.Text = "0"
        Me.NumericEditBox2.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox3
        Me.NumericEditBox3.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox3.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox3.Location = New System.Drawing.Point(25, 257)
        Me.NumericEditBox3.MaxLength = 10
        Me.NumericEditBox3.Name = "NumericEditBox3"
        Me.NumericEditBox3.ReadOnly = True
        Me.NumericEditBox3.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox3.TabIndex = 101
        Me.NumericEditBox3.Tag = "SALETAX-LINE_56"
        Me.NumericEditBox3.Text = "0"
        Me.NumericEditBox3.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox4
        Me.NumericEditBox4.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox4.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox4.Location = New System.Drawing.Point(25, 230)
        Me.NumericEditBox4.MaxLength = 10
        Me.NumericEditBox4.Name = "NumericEditBox4"
        Me.NumericEditBox4.ReadOnly = True
        Me.NumericEditBox4.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox4.TabIndex = 100
        Me.NumericEditBox4.Tag = "SALETAX-LINE_55"
        Me.NumericEditBox4.Text = "0"
        Me.NumericEditBox4.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox5
        Me.NumericEditBox5.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox5.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox5.Location = New System.Drawing.Point(25, 203)
        Me.NumericEditBox5.MaxLength = 10
        Me.NumericEditBox5.Name = "NumericEditBox5"
        Me.NumericEditBox5.ReadOnly = True
        Me.NumericEditBox5.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox5.TabIndex = 99
        Me.NumericEditBox5.Tag = "SALETAX-LINE_54"
        Me.NumericEditBox5.Text = "0"
        Me.NumericEditBox5.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox6
        Me.NumericEditBox6.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox6.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox6.Location = New System.Drawing.Point(25, 176)
        Me.NumericEditBox6.MaxLength = 10
        Me.NumericEditBox6.Name = "NumericEditBox6"
        Me.NumericEditBox6.ReadOnly = True
        Me.NumericEditBox6.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox6.TabIndex = 98
        Me.NumericEditBox6.Tag = "SALETAX-LINE_53"
        Me.NumericEditBox6.Text = "0"
        Me.NumericEditBox6.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox7
        Me.NumericEditBox7.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox7.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox7.Location = New System.Drawing.Point(25, 149)
        Me.NumericEditBox7.MaxLength = 10
        Me.NumericEditBox7.Name = "NumericEditBox7"
        Me.NumericEditBox7.ReadOnly = True
        Me.NumericEditBox7.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox7.TabIndex = 97
        Me.NumericEditBox7.Tag = "SALETAX-LINE_52"
        Me.NumericEditBox7.Text = "0"
        Me.NumericEditBox7.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox8
        Me.NumericEditBox8.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox8.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox8.Location = New System.Drawing.Point(25, 122)
        Me.NumericEditBox8.MaxLength = 10
        Me.NumericEditBox8.Name = "NumericEditBox8"
        Me.NumericEditBox8.ReadOnly = True
        Me.NumericEditBox8.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox8.TabIndex = 96
        Me.NumericEditBox8.Tag = "SALETAX-LINE_51"
        Me.NumericEditBox8.Text = "0"
        Me.NumericEditBox8.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox8.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox9
        Me.NumericEditBox9.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox9.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox9.Location = New System.Drawing.Point(25, 95)
        Me.NumericEditBox9.MaxLength = 10
        Me.NumericEditBox9.Name = "NumericEditBox9"
        Me.NumericEditBox9.ReadOnly = True
        Me.NumericEditBox9.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox9.TabIndex = 95
        Me.NumericEditBox9.Tag = "SALETAX-LINE_50"
        Me.NumericEditBox9.Text = "0"
        Me.NumericEditBox9.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox9.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox10
        Me.NumericEditBox10.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox10.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox10.Location = New System.Drawing.Point(25, 36)
        Me.NumericEditBox10.MaxLength = 10
        Me.NumericEditBox10.Name = "NumericEditBox10"
        Me.NumericEditBox10.ReadOnly = True
        Me.NumericEditBox10.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox10.TabIndex = 94
        Me.NumericEditBox10.Tag = "SALETAX-LINE_2"
        Me.NumericEditBox10.Text = "0"
        Me.NumericEditBox10.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox10.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox11
        Me.NumericEditBox11.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox11.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox11.Location = New System.Drawing.Point(25, 9)
        Me.NumericEditBox11.MaxLength = 10
        Me.NumericEditBox11.Name = "NumericEditBox11"
        Me.NumericEditBox11.ReadOnly = True
        Me.NumericEditBox11.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox11.TabIndex = 93
        Me.NumericEditBox11.Tag = "SALETAX-LINE_1"
        Me.NumericEditBox11.Text = "0"
        Me.NumericEditBox11.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox11.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(4, 313)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(23, 13)
        Me.Label81.TabIndex = 92
        Me.Label81.Text = "57."
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(4, 286)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 13)
        Me.Label17.TabIndex = 91
        Me.Label17.Text = "62."
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Location = New System.Drawing.Point(4, 259)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(23, 13)
        Me.Label66.TabIndex = 90
        Me.Label66.Text = "56."
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Location = New System.Drawing.Point(4, 232)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(23, 13)
        Me.Label75.TabIndex = 89
        Me.Label75.Text = "55."
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(4, 205)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(23, 13)
        Me.Label80.TabIndex = 88
        Me.Label80.Text = "54."
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(4, 178)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 87
        Me.Label15.Text = "53."
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(4, 151)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 86
        Me.Label16.Text = "52."
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(4, 124)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "51."
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(4, 97)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 84
        Me.Label14.Text = "50."
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(10, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 13)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "2."
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(10, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 13)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "1."
        'UIGBLastPeriodSaleTax2
        Me.UIGBLastPeriodSaleTax2.BackColor = System.Drawing.SystemColors.Info
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox12)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox13)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox14)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox15)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox16)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox17)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox18)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox19)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.NumericEditBox20)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label84)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label85)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label86)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label87)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label88)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label89)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label90)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label91)
        Me.UIGBLastPeriodSaleTax2.Controls.Add(Me.Label92)
        Me.UIGBLastPeriodSaleTax2.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoCaption
        Me.UIGBLastPeriodSaleTax2.Location = New System.Drawing.Point(738, 2)
        Me.UIGBLastPeriodSaleTax2.Name = "UIGBLastPeriodSaleTax2"
        Me.UIGBLastPeriodSaleTax2.Size = New System.Drawing.Size(132, 284)
        Me.UIGBLastPeriodSaleTax2.TabIndex = 271
        Me.UIGBLastPeriodSaleTax2.Tag = "Exclude"
        Me.UIGBLastPeriodSaleTax2.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.UIGBLastPeriodSaleTax2.TextOffset = 0
        Me.UIGBLastPeriodSaleTax2.Visible = False
        Me.UIGBLastPeriodSaleTax2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        'NumericEditBox12
        Me.NumericEditBox12.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox12.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox12.Location = New System.Drawing.Point(27, 256)
        Me.NumericEditBox12.MaxLength = 10
        Me.NumericEditBox12.Name = "NumericEditBox12"
        Me.NumericEditBox12.ReadOnly = True
        Me.NumericEditBox12.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox12.TabIndex = 99
        Me.NumericEditBox12.Tag = "SALETAX-LINE_90"
        Me.NumericEditBox12.Text = "0"
        Me.NumericEditBox12.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox12.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox13
        Me.NumericEditBox13.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox13.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox13.Location = New System.Drawing.Point(27, 229)
        Me.NumericEditBox13.MaxLength = 10
        Me.NumericEditBox13.Name = "NumericEditBox13"
        Me.NumericEditBox13.ReadOnly = True
        Me.NumericEditBox13.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox13.TabIndex = 98
        Me.NumericEditBox13.Tag = "SALETAX-LINE_68"
        Me.NumericEditBox13.Text = "0"
        Me.NumericEditBox13.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox13.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox14
        Me.NumericEditBox14.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox14.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox14.Location = New System.Drawing.Point(27, 202)
        Me.NumericEditBox14.MaxLength = 10
        Me.NumericEditBox14.Name = "NumericEditBox14"
        Me.NumericEditBox14.ReadOnly = True
        Me.NumericEditBox14.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox14.TabIndex = 97
        Me.NumericEditBox14.Tag = "SALETAX-LINE_67"
        Me.NumericEditBox14.Text = "0"
        Me.NumericEditBox14.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox14.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox15
        Me.NumericEditBox15.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox15.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox15.Location = New System.Drawing.Point(27, 175)
        Me.NumericEditBox15.MaxLength = 10
        Me.NumericEditBox15.Name = "NumericEditBox15"
        Me.NumericEditBox15.ReadOnly = True
        Me.NumericEditBox15.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox15.TabIndex = 96
        Me.NumericEditBox15.Tag = "SALETAX-LINE_66"
        Me.NumericEditBox15.Text = "0"
        Me.NumericEditBox15.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox15.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox16
        Me.NumericEditBox16.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox16.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox16.Location = New System.Drawing.Point(27, 148)
        Me.NumericEditBox16.MaxLength = 10
        Me.NumericEditBox16.Name = "NumericEditBox16"
        Me.NumericEditBox16.ReadOnly = True
        Me.NumericEditBox16.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox16.TabIndex = 95
        Me.NumericEditBox16.Tag = "SALETAX-LINE_65"
        Me.NumericEditBox16.Text = "0"
        Me.NumericEditBox16.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox16.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox17
        Me.NumericEditBox17.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox17.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox17.Location = New System.Drawing.Point(27, 121)
        Me.NumericEditBox17.MaxLength = 10
        Me.NumericEditBox17.Name = "NumericEditBox17"
        Me.NumericEditBox17.ReadOnly = True
        Me.NumericEditBox17.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox17.TabIndex = 94
        Me.NumericEditBox17.Tag = "SALETAX-LINE_64"
        Me.NumericEditBox17.Text = "0"
        Me.NumericEditBox17.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox17.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox18
        Me.NumericEditBox18.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox18.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox18.Location = New System.Drawing.Point(27, 94)
        Me.NumericEditBox18.MaxLength = 10
        Me.NumericEditBox18.Name = "NumericEditBox18"
        Me.NumericEditBox18.ReadOnly = True
        Me.NumericEditBox18.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox18.TabIndex = 93
        Me.NumericEditBox18.Tag = "SALETAX-LINE_63"
        Me.NumericEditBox18.Text = "0"
        Me.NumericEditBox18.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox18.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox19
        Me.NumericEditBox19.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox19.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox19.Location = New System.Drawing.Point(27, 35)
        Me.NumericEditBox19.MaxLength = 10
        Me.NumericEditBox19.Name = "NumericEditBox19"
        Me.NumericEditBox19.ReadOnly = True
        Me.NumericEditBox19.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox19.TabIndex = 92
        Me.NumericEditBox19.Tag = "SALETAX-LINE_59"
        Me.NumericEditBox19.Text = "0"
        Me.NumericEditBox19.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox19.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'NumericEditBox20
        Me.NumericEditBox20.AllowParentheses = Janus.Windows.GridEX.TriState.[False]
        Me.NumericEditBox20.EditMode = Janus.Windows.GridEX.NumericEditMode.Dollars
        Me.NumericEditBox20.Location = New System.Drawing.Point(27, 8)
        Me.NumericEditBox20.MaxLength = 10
        Me.NumericEditBox20.Name = "NumericEditBox20"
        Me.NumericEditBox20.ReadOnly = True
        Me.NumericEditBox20.Size = New System.Drawing.Size(100, 21)
        Me.NumericEditBox20.TabIndex = 91
        Me.NumericEditBox20.Tag = "SALETAX-LINE_58"
        Me.NumericEditBox20.Text = "0"
        Me.NumericEditBox20.ValueType = Janus.Windows.GridEX.NumericEditValueType.Dollars
        Me.NumericEditBox20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(6, 261)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(23, 13)
        Me.Label84.TabIndex = 90
        Me.Label84.Text = "90."
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(6, 234)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(23, 13)
        Me.Label85.TabIndex = 89
        Me.Label85.Text = "68."
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(6, 207)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(23, 13)
        Me.Label86.TabIndex = 88
        Me.Label86.Text = "67."
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(6, 180)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(23, 13)
        Me.Label87.TabIndex = 87
        Me.Label87.Text = "66."
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(6, 153)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(23, 13)
        Me.Label88.TabIndex = 86
        Me.Label88.Text = "65."
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(6, 126)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(23, 13)
        Me.Label89.TabIndex = 85
        Me.Label89.Text = "64."
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(6, 99)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(23, 13)
        Me.Label90.TabIndex = 84
        Me.Label90.Text = "63."
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(6, 40)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(23, 13)
        Me.Label91.TabIndex = 83
        Me.Label91.Text = "59."
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Location = New System.Drawing.Point(6, 13)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(23, 13)
        Me.Label92.TabIndex = 82
        Me.Label92.Text = "58."
        'WorkSheetSalesTax1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UIGBLastPeriodSaleTax2)
        Me.Controls.Add(Me.UIGBLastPeriodSaleTax1)
        Me.Controls.Add(Me.cmdAddDuductions)
        Me.Controls.Add(Me.txt_TAXRETURN_ROUNDING)
        Me.Controls.Add(Me.txt_SALETAX_LINE_90)
        Me.Controls.Add(Me.txt_SALETAX_LINE_68)
        Me.Controls.Add(Me.txt_SALETAX_LINE_67)
        Me.Controls.Add(Me.txt_SALETAX_LINE_66)
        Me.Controls.Add(Me.txt_SALETAX_LINE_65)
        Me.Controls.Add(Me.txt_SALETAX_LINE_64)
        Me.Controls.Add(Me.txt_SALETAX_LINE_63)
        Me.Controls.Add(Me.txt_SALETAX_LINE_59)
        Me.Controls.Add(Me.txt_SALETAX_LINE_58)
        Me.Controls.Add(Me.txt_SALETAX_LINE_57)
        Me.Controls.Add(Me.txt_SALETAX_LINE_62)
        Me.Controls.Add(Me.txt_SALETAX_LINE_56)
        Me.Controls.Add(Me.txt_SALETAX_LINE_55)
        Me.Controls.Add(Me.txt_SALETAX_LINE_54)
        Me.Controls.Add(Me.txt_SALETAX_LINE_53)
        Me.Controls.Add(Me.txt_SALETAX_LINE_52)
        Me.Controls.Add(Me.txt_SALETAX_LINE_51)
        Me.Controls.Add(Me.txt_SALETAX_LINE_50)
        Me.Controls.Add(Me.txt_SALETAX_LINE_2)
        Me.Controls.Add(Me.txt_SALETAX_LINE_1)
        Me.Controls.Add(Me.lbSalesTaxRoundingAdjustment)
        Me.Controls.Add(Me.txt_TAXRETURN_OTHER)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.lbSeeInstruction)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.lbSalesTaxIncludedOnLine1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbTotalGrossSales)
        Me.Controls.Add(Me.Label18)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(0, 30)
        Me.Name = "WorkSheetSalesTax1"
        Me.Size = New System.Drawing.Size(1008, 508)
        CType(Me.UIGBLastPeriodSaleTax1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UIGBLastPeriodSaleTax1.ResumeLayout(False)
        Me.UIGBLastPeriodSaleTax1.PerformLayout()
        CType(Me.UIGBLastPeriodSaleTax2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UIGBLastPeriodSaleTax2.ResumeLayout(False)
        Me.UIGBLastPeriodSaleTax2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdAddDuductions As Janus.Windows.EditControls.UIButton
    Friend WithEvents txt_TAXRETURN_ROUNDING As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_SALETAX_LINE_90 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_68 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_67 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_66 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_65 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_64 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_63 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_59 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_58 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_57 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_62 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_56 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_55 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_54 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_53 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_52 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_51 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_50 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_2 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txt_SALETAX_LINE_1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lbSalesTaxRoundingAdjustment As System.Windows.Forms.Label
    Friend WithEvents txt_TAXRETURN_OTHER As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents lbSeeInstruction As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lbSalesTaxIncludedOnLine1 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lbTotalGrossSales As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents UIGBLastPeriodSaleTax1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents NumericEditBox1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox2 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox3 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox4 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox5 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox6 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox7 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox8 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox9 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox10 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox11 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents UIGBLastPeriodSaleTax2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents NumericEditBox12 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox13 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox14 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox15 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox16 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox17 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox18 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox19 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox20 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label

End Class
