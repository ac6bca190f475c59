Partial Class WorkSheetSalesTax2
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt_SALETAX_LINE_90_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_68_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_67_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_66_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_65_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_64_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_59_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_58_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_57_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_62_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_56_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_55_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_54_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_53_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_52_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_51_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_50_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_2_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_1_C = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_SALETAX_LINE_56 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_56_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_62 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_62_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_57 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_57_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txt_SALETAX_LINE_58_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_58 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_59_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_59 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txt_SALETAX_LINE_64_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_64 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txt_SALETAX_LINE_65_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_66_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_67_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_68_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_65 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_66 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_67 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_68 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_1 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_1_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_2 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_2_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_50_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_50 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_51_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_51 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_52_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_52 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_53_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_53 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_54_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_54 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_55_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_55 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_90_A = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txt_SALETAX_LINE_90 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdAddDuductionsA = New Janus.Windows.EditControls.UIButton
        Me.txt_TAXRETURN_ROUNDING = New Janus.Windows.GridEX.EditControls.EditBox
        Me.lbSalesTaxRoundingAdjustment = New System.Windows.Forms.Label
        Me.cmdAddDuductionsB = New Janus.Windows.EditControls.UIButton
        Me.txt_TAXRETURN_OTHER = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_TAXRETURN_OTHER_A = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UIGBLastPeriodSaleTax3 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.NumericEditBox2 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox4 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox6 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox8 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox10 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox12 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox14 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox15 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox17 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericEditBox1 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox3 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox5 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox7 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox9 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox11 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox13 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox16 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox18 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.UIGBLastPeriodSaleTax4 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.NumericEditBox19 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox20 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox21 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox22 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox23 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox24 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox25 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox26 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox27 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox28 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox29 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox30 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox31 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox32 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox33 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox34 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox35 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox36 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox37 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox38 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        CType(Me.UIGBLastPeriodSaleTax3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UIGBLastPeriodSaleTax3.SuspendLayout()
        CType(Me.UIGBLastPeriodSaleTax4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UIGBLastPeriodSaleTax4.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_SALETAX_LINE_90_C
        '
        Me.txt_SALETAX_LINE_90_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_90_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_90_C.Location = New System.Drawing.Point(458, 236)
        Me.txt_SALETAX_LINE_90_C.MaxLength = 10
        Me.txt_SALETAX_LINE_90_C.Name = "txt_SALETAX_LINE_90_C"
        Me.txt_SALETAX_LINE_90_C.ReadOnly = True
        Me.txt_SALETAX_LINE_90_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_90_C.TabIndex = 336
        Me.txt_SALETAX_LINE_90_C.TabStop = False
        Me.txt_SALETAX_LINE_90_C.Tag = ""
        Me.txt_SALETAX_LINE_90_C.Text = "0"
        Me.txt_SALETAX_LINE_90_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_90_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_68_C
        '
        Me.txt_SALETAX_LINE_68_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_68_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_68_C.Location = New System.Drawing.Point(915, 309)
        Me.txt_SALETAX_LINE_68_C.MaxLength = 10
        Me.txt_SALETAX_LINE_68_C.Name = "txt_SALETAX_LINE_68_C"
        Me.txt_SALETAX_LINE_68_C.ReadOnly = True
        Me.txt_SALETAX_LINE_68_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_68_C.TabIndex = 289
        Me.txt_SALETAX_LINE_68_C.Tag = ""
        Me.txt_SALETAX_LINE_68_C.Text = "0"
        Me.txt_SALETAX_LINE_68_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_68_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_67_C
        '
        Me.txt_SALETAX_LINE_67_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_67_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_67_C.Location = New System.Drawing.Point(915, 281)
        Me.txt_SALETAX_LINE_67_C.MaxLength = 10
        Me.txt_SALETAX_LINE_67_C.Name = "txt_SALETAX_LINE_67_C"
        Me.txt_SALETAX_LINE_67_C.ReadOnly = True
        Me.txt_SALETAX_LINE_67_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_67_C.TabIndex = 288
        Me.txt_SALETAX_LINE_67_C.Tag = ""
        Me.txt_SALETAX_LINE_67_C.Text = "0"
        Me.txt_SALETAX_LINE_67_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_67_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_66_C
        '
        Me.txt_SALETAX_LINE_66_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_66_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_66_C.Location = New System.Drawing.Point(915, 252)
        Me.txt_SALETAX_LINE_66_C.MaxLength = 10
        Me.txt_SALETAX_LINE_66_C.Name = "txt_SALETAX_LINE_66_C"
        Me.txt_SALETAX_LINE_66_C.ReadOnly = True
        Me.txt_SALETAX_LINE_66_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_66_C.TabIndex = 287
        Me.txt_SALETAX_LINE_66_C.Tag = ""
        Me.txt_SALETAX_LINE_66_C.Text = "0"
        Me.txt_SALETAX_LINE_66_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_66_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_65_C
        '
        Me.txt_SALETAX_LINE_65_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_65_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_65_C.Location = New System.Drawing.Point(915, 225)
        Me.txt_SALETAX_LINE_65_C.MaxLength = 10
        Me.txt_SALETAX_LINE_65_C.Name = "txt_SALETAX_LINE_65_C"
        Me.txt_SALETAX_LINE_65_C.ReadOnly = True
        Me.txt_SALETAX_LINE_65_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_65_C.TabIndex = 286
        Me.txt_SALETAX_LINE_65_C.Tag = ""
        Me.txt_SALETAX_LINE_65_C.Text = "0"
        Me.txt_SALETAX_LINE_65_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_65_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_64_C
        '
        Me.txt_SALETAX_LINE_64_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_64_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_64_C.Location = New System.Drawing.Point(915, 197)
        Me.txt_SALETAX_LINE_64_C.MaxLength = 10
        Me.txt_SALETAX_LINE_64_C.Name = "txt_SALETAX_LINE_64_C"
        Me.txt_SALETAX_LINE_64_C.ReadOnly = True
        Me.txt_SALETAX_LINE_64_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_64_C.TabIndex = 285
        Me.txt_SALETAX_LINE_64_C.Tag = ""
        Me.txt_SALETAX_LINE_64_C.Text = "0"
        Me.txt_SALETAX_LINE_64_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_64_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_59_C
        '
        Me.txt_SALETAX_LINE_59_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_59_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_59_C.Location = New System.Drawing.Point(915, 150)
        Me.txt_SALETAX_LINE_59_C.MaxLength = 10
        Me.txt_SALETAX_LINE_59_C.Name = "txt_SALETAX_LINE_59_C"
        Me.txt_SALETAX_LINE_59_C.ReadOnly = True
        Me.txt_SALETAX_LINE_59_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_59_C.TabIndex = 283
        Me.txt_SALETAX_LINE_59_C.Tag = ""
        Me.txt_SALETAX_LINE_59_C.Text = "0"
        Me.txt_SALETAX_LINE_59_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_59_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_58_C
        '
        Me.txt_SALETAX_LINE_58_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_58_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_58_C.Location = New System.Drawing.Point(915, 122)
        Me.txt_SALETAX_LINE_58_C.MaxLength = 10
        Me.txt_SALETAX_LINE_58_C.Name = "txt_SALETAX_LINE_58_C"
        Me.txt_SALETAX_LINE_58_C.ReadOnly = True
        Me.txt_SALETAX_LINE_58_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_58_C.TabIndex = 282
        Me.txt_SALETAX_LINE_58_C.Tag = ""
        Me.txt_SALETAX_LINE_58_C.Text = "0"
        Me.txt_SALETAX_LINE_58_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_58_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_57_C
        '
        Me.txt_SALETAX_LINE_57_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_57_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_57_C.Location = New System.Drawing.Point(915, 95)
        Me.txt_SALETAX_LINE_57_C.MaxLength = 10
        Me.txt_SALETAX_LINE_57_C.Name = "txt_SALETAX_LINE_57_C"
        Me.txt_SALETAX_LINE_57_C.ReadOnly = True
        Me.txt_SALETAX_LINE_57_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_57_C.TabIndex = 281
        Me.txt_SALETAX_LINE_57_C.Tag = ""
        Me.txt_SALETAX_LINE_57_C.Text = "0"
        Me.txt_SALETAX_LINE_57_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_57_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_62_C
        '
        Me.txt_SALETAX_LINE_62_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_62_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_62_C.Location = New System.Drawing.Point(915, 68)
        Me.txt_SALETAX_LINE_62_C.MaxLength = 10
        Me.txt_SALETAX_LINE_62_C.Name = "txt_SALETAX_LINE_62_C"
        Me.txt_SALETAX_LINE_62_C.ReadOnly = True
        Me.txt_SALETAX_LINE_62_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_62_C.TabIndex = 280
        Me.txt_SALETAX_LINE_62_C.Tag = ""
        Me.txt_SALETAX_LINE_62_C.Text = "0"
        Me.txt_SALETAX_LINE_62_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_62_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_56_C
        '
        Me.txt_SALETAX_LINE_56_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_56_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_56_C.Location = New System.Drawing.Point(915, 42)
        Me.txt_SALETAX_LINE_56_C.MaxLength = 10
        Me.txt_SALETAX_LINE_56_C.Name = "txt_SALETAX_LINE_56_C"
        Me.txt_SALETAX_LINE_56_C.ReadOnly = True
        Me.txt_SALETAX_LINE_56_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_56_C.TabIndex = 279
        Me.txt_SALETAX_LINE_56_C.Tag = ""
        Me.txt_SALETAX_LINE_56_C.Text = "0"
        Me.txt_SALETAX_LINE_56_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_56_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_55_C
        '
        Me.txt_SALETAX_LINE_55_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_55_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_55_C.Location = New System.Drawing.Point(458, 213)
        Me.txt_SALETAX_LINE_55_C.MaxLength = 10
        Me.txt_SALETAX_LINE_55_C.Name = "txt_SALETAX_LINE_55_C"
        Me.txt_SALETAX_LINE_55_C.ReadOnly = True
        Me.txt_SALETAX_LINE_55_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_55_C.TabIndex = 278
        Me.txt_SALETAX_LINE_55_C.Tag = ""
        Me.txt_SALETAX_LINE_55_C.Text = "0"
        Me.txt_SALETAX_LINE_55_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_55_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_54_C
        '
        Me.txt_SALETAX_LINE_54_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_54_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_54_C.Location = New System.Drawing.Point(458, 190)
        Me.txt_SALETAX_LINE_54_C.MaxLength = 10
        Me.txt_SALETAX_LINE_54_C.Name = "txt_SALETAX_LINE_54_C"
        Me.txt_SALETAX_LINE_54_C.ReadOnly = True
        Me.txt_SALETAX_LINE_54_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_54_C.TabIndex = 277
        Me.txt_SALETAX_LINE_54_C.Tag = ""
        Me.txt_SALETAX_LINE_54_C.Text = "0"
        Me.txt_SALETAX_LINE_54_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_54_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_53_C
        '
        Me.txt_SALETAX_LINE_53_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_53_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_53_C.Location = New System.Drawing.Point(458, 167)
        Me.txt_SALETAX_LINE_53_C.MaxLength = 10
        Me.txt_SALETAX_LINE_53_C.Name = "txt_SALETAX_LINE_53_C"
        Me.txt_SALETAX_LINE_53_C.ReadOnly = True
        Me.txt_SALETAX_LINE_53_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_53_C.TabIndex = 276
        Me.txt_SALETAX_LINE_53_C.Tag = ""
        Me.txt_SALETAX_LINE_53_C.Text = "0"
        Me.txt_SALETAX_LINE_53_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_53_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_52_C
        '
        Me.txt_SALETAX_LINE_52_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_52_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_52_C.Location = New System.Drawing.Point(458, 143)
        Me.txt_SALETAX_LINE_52_C.MaxLength = 10
        Me.txt_SALETAX_LINE_52_C.Name = "txt_SALETAX_LINE_52_C"
        Me.txt_SALETAX_LINE_52_C.ReadOnly = True
        Me.txt_SALETAX_LINE_52_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_52_C.TabIndex = 275
        Me.txt_SALETAX_LINE_52_C.Tag = ""
        Me.txt_SALETAX_LINE_52_C.Text = "0"
        Me.txt_SALETAX_LINE_52_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_52_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_51_C
        '
        Me.txt_SALETAX_LINE_51_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_51_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_51_C.Location = New System.Drawing.Point(458, 119)
        Me.txt_SALETAX_LINE_51_C.MaxLength = 10
        Me.txt_SALETAX_LINE_51_C.Name = "txt_SALETAX_LINE_51_C"
        Me.txt_SALETAX_LINE_51_C.ReadOnly = True
        Me.txt_SALETAX_LINE_51_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_51_C.TabIndex = 274
        Me.txt_SALETAX_LINE_51_C.Tag = ""
        Me.txt_SALETAX_LINE_51_C.Text = "0"
        Me.txt_SALETAX_LINE_51_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_51_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_50_C
        '
        Me.txt_SALETAX_LINE_50_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_50_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_50_C.Location = New System.Drawing.Point(458, 92)
        Me.txt_SALETAX_LINE_50_C.MaxLength = 10
        Me.txt_SALETAX_LINE_50_C.Name = "txt_SALETAX_LINE_50_C"
        Me.txt_SALETAX_LINE_50_C.ReadOnly = True
        Me.txt_SALETAX_LINE_50_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_50_C.TabIndex = 273
        Me.txt_SALETAX_LINE_50_C.Tag = ""
        Me.txt_SALETAX_LINE_50_C.Text = "0"
        Me.txt_SALETAX_LINE_50_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_50_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_2_C
        '
        Me.txt_SALETAX_LINE_2_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_2_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_2_C.Location = New System.Drawing.Point(459, 54)
        Me.txt_SALETAX_LINE_2_C.MaxLength = 11
        Me.txt_SALETAX_LINE_2_C.Name = "txt_SALETAX_LINE_2_C"
        Me.txt_SALETAX_LINE_2_C.ReadOnly = True
        Me.txt_SALETAX_LINE_2_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_2_C.TabIndex = 272
        Me.txt_SALETAX_LINE_2_C.Tag = ""
        Me.txt_SALETAX_LINE_2_C.Text = "0"
        Me.txt_SALETAX_LINE_2_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_2_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_1_C
        '
        Me.txt_SALETAX_LINE_1_C.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_1_C.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_1_C.Location = New System.Drawing.Point(459, 30)
        Me.txt_SALETAX_LINE_1_C.MaxLength = 11
        Me.txt_SALETAX_LINE_1_C.Name = "txt_SALETAX_LINE_1_C"
        Me.txt_SALETAX_LINE_1_C.ReadOnly = True
        Me.txt_SALETAX_LINE_1_C.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_1_C.TabIndex = 271
        Me.txt_SALETAX_LINE_1_C.Tag = ""
        Me.txt_SALETAX_LINE_1_C.Text = "0"
        Me.txt_SALETAX_LINE_1_C.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_1_C.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(574, 304)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(166, 30)
        Me.Label55.TabIndex = 270
        Me.Label55.Text = "RACEHORSE BREEDING " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STOCK...........................68."
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Location = New System.Drawing.Point(574, 274)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(166, 30)
        Me.Label57.TabIndex = 331
        Me.Label57.Text = "TIMBER HARVESTING " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EQUIPMENT AND MACH.......67."
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(574, 247)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(166, 30)
        Me.Label51.TabIndex = 329
        Me.Label51.Text = "DIESEL FUEL USED IN " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FARMING AND FOOD..........66."
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(574, 229)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(164, 13)
        Me.Label53.TabIndex = 327
        Me.Label53.Text = "FARM EQUIPMENT.............65."
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(574, 191)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(171, 30)
        Me.Label34.TabIndex = 325
        Me.Label34.Text = "TELEPRODUCTION " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EQUIPMENT.....................64."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(560, 191)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(17, 13)
        Me.Label35.TabIndex = 324
        Me.Label35.Text = "1."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(560, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(293, 13)
        Me.Label47.TabIndex = 320
        Me.Label47.Text = "SECTION B. Tax Recovery Adjustments/Deductions"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(574, 144)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(166, 30)
        Me.Label43.TabIndex = 319
        Me.Label43.Text = "CASH DISCOUNT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON TAXABLE SALES............59."
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(574, 116)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(165, 30)
        Me.Label45.TabIndex = 317
        Me.Label45.Text = "RETURNED TAXABLE MERCHANDISE.................58."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(6, 81)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(156, 13)
        Me.Label42.TabIndex = 315
        Me.Label42.Text = "SECTION A. Full Deductions"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(574, 90)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(163, 30)
        Me.Label36.TabIndex = 314
        Me.Label36.Text = "COSTS OF TAX-PAID          PURCHASES RESOLD PRIOR.57."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(560, 90)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 13)
        Me.Label37.TabIndex = 313
        Me.Label37.Text = "3."
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(574, 62)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(170, 30)
        Me.Label38.TabIndex = 312
        Me.Label38.Text = "BAD DEBT LENDER LOSSES..........................62."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(560, 61)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(17, 13)
        Me.Label39.TabIndex = 311
        Me.Label39.Text = "2."
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(574, 31)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(170, 30)
        Me.Label40.TabIndex = 310
        Me.Label40.Text = "BAD DEBT LOSSES                      ON TAXABLE SALES............56."
        '
        'lbSalesTaxIncludedOnLine1
        '
        Me.lbSalesTaxIncludedOnLine1.AutoSize = True
        Me.lbSalesTaxIncludedOnLine1.BackColor = System.Drawing.Color.Transparent
        Me.lbSalesTaxIncludedOnLine1.Cursor = System.Windows.Forms.Cursors.Help
        Me.lbSalesTaxIncludedOnLine1.Location = New System.Drawing.Point(21, 218)
        Me.lbSalesTaxIncludedOnLine1.Name = "lbSalesTaxIncludedOnLine1"
        Me.lbSalesTaxIncludedOnLine1.Size = New System.Drawing.Size(260, 13)
        Me.lbSalesTaxIncludedOnLine1.TabIndex = 308
        Me.lbSalesTaxIncludedOnLine1.Text = "SALES TAX (If any) INCLUDED ON LINE 1..........55."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 218)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(17, 13)
        Me.Label27.TabIndex = 307
        Me.Label27.Text = "9."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(20, 195)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(261, 13)
        Me.Label28.TabIndex = 306
        Me.Label28.Text = "SALES IN INTERSTATE OR FOREIGN COMMERCE.54."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 195)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 13)
        Me.Label29.TabIndex = 305
        Me.Label29.Text = "8."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(22, 172)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(259, 13)
        Me.Label30.TabIndex = 304
        Me.Label30.Text = "SALES TO THE UNITED STATES GOVERNMENT....53."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 172)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 13)
        Me.Label31.TabIndex = 303
        Me.Label31.Text = "7."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(20, 148)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(261, 13)
        Me.Label32.TabIndex = 302
        Me.Label32.Text = "NONTAXABLE LABOR (Repair and installation).....52."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 148)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 13)
        Me.Label33.TabIndex = 301
        Me.Label33.Text = "6."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(19, 124)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(262, 13)
        Me.Label22.TabIndex = 300
        Me.Label22.Text = "NONTAXABLE SALES FOR FOOD PRODUCTS.......51."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 124)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 13)
        Me.Label23.TabIndex = 299
        Me.Label23.Text = "5."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(19, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(262, 13)
        Me.Label24.TabIndex = 298
        Me.Label24.Text = "SALES TO OTHER RETAILER..........................50."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 100)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 13)
        Me.Label25.TabIndex = 297
        Me.Label25.Text = "4."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(19, 59)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(263, 13)
        Me.Label20.TabIndex = 296
        Me.Label20.Text = "PURCHASES SUBJECT TO USE TAX....................2."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 13)
        Me.Label21.TabIndex = 295
        Me.Label21.Text = "2."
        '
        'lbTotalGrossSales
        '
        Me.lbTotalGrossSales.AutoSize = True
        Me.lbTotalGrossSales.BackColor = System.Drawing.Color.Transparent
        Me.lbTotalGrossSales.Cursor = System.Windows.Forms.Cursors.Help
        Me.lbTotalGrossSales.Location = New System.Drawing.Point(19, 35)
        Me.lbTotalGrossSales.Name = "lbTotalGrossSales"
        Me.lbTotalGrossSales.Size = New System.Drawing.Size(263, 13)
        Me.lbTotalGrossSales.TabIndex = 294
        Me.lbTotalGrossSales.Text = "TOTAL (gross) SALES....................................1."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(7, 35)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 13)
        Me.Label18.TabIndex = 293
        Me.Label18.Text = "1."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 241)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 337
        Me.Label1.Text = "10."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label2.Location = New System.Drawing.Point(28, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(253, 13)
        Me.Label2.TabIndex = 338
        Me.Label2.Text = "OTHER (Clearly explain) ............................90."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(560, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 21)
        Me.Label3.TabIndex = 339
        Me.Label3.Text = "1."
        '
        'txt_SALETAX_LINE_56
        '
        Me.txt_SALETAX_LINE_56.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_56.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_56.Location = New System.Drawing.Point(826, 42)
        Me.txt_SALETAX_LINE_56.MaxLength = 10
        Me.txt_SALETAX_LINE_56.Name = "txt_SALETAX_LINE_56"
        Me.txt_SALETAX_LINE_56.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_56.TabIndex = 19
        Me.txt_SALETAX_LINE_56.Tag = "SALETAX-LINE_56"
        Me.txt_SALETAX_LINE_56.Text = "0"
        Me.txt_SALETAX_LINE_56.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_56.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_56_A
        '
        Me.txt_SALETAX_LINE_56_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_56_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_56_A.Location = New System.Drawing.Point(737, 42)
        Me.txt_SALETAX_LINE_56_A.MaxLength = 10
        Me.txt_SALETAX_LINE_56_A.Name = "txt_SALETAX_LINE_56_A"
        Me.txt_SALETAX_LINE_56_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_56_A.TabIndex = 18
        Me.txt_SALETAX_LINE_56_A.Tag = "SALETAX-LINE_56_A"
        Me.txt_SALETAX_LINE_56_A.Text = "0"
        Me.txt_SALETAX_LINE_56_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_56_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_62
        '
        Me.txt_SALETAX_LINE_62.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_62.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_62.Location = New System.Drawing.Point(826, 68)
        Me.txt_SALETAX_LINE_62.MaxLength = 10
        Me.txt_SALETAX_LINE_62.Name = "txt_SALETAX_LINE_62"
        Me.txt_SALETAX_LINE_62.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_62.TabIndex = 21
        Me.txt_SALETAX_LINE_62.Tag = "SALETAX-LINE_62"
        Me.txt_SALETAX_LINE_62.Text = "0"
        Me.txt_SALETAX_LINE_62.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_62.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_62_A
        '
        Me.txt_SALETAX_LINE_62_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_62_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_62_A.Location = New System.Drawing.Point(737, 68)
        Me.txt_SALETAX_LINE_62_A.MaxLength = 10
        Me.txt_SALETAX_LINE_62_A.Name = "txt_SALETAX_LINE_62_A"
        Me.txt_SALETAX_LINE_62_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_62_A.TabIndex = 20
        Me.txt_SALETAX_LINE_62_A.Tag = "SALETAX-LINE_62_A"
        Me.txt_SALETAX_LINE_62_A.Text = "0"
        Me.txt_SALETAX_LINE_62_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_62_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_57
        '
        Me.txt_SALETAX_LINE_57.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_57.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_57.Location = New System.Drawing.Point(826, 95)
        Me.txt_SALETAX_LINE_57.MaxLength = 10
        Me.txt_SALETAX_LINE_57.Name = "txt_SALETAX_LINE_57"
        Me.txt_SALETAX_LINE_57.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_57.TabIndex = 23
        Me.txt_SALETAX_LINE_57.Tag = "SALETAX-LINE_57"
        Me.txt_SALETAX_LINE_57.Text = "0"
        Me.txt_SALETAX_LINE_57.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_57.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_57_A
        '
        Me.txt_SALETAX_LINE_57_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_57_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_57_A.Location = New System.Drawing.Point(737, 95)
        Me.txt_SALETAX_LINE_57_A.MaxLength = 10
        Me.txt_SALETAX_LINE_57_A.Name = "txt_SALETAX_LINE_57_A"
        Me.txt_SALETAX_LINE_57_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_57_A.TabIndex = 22
        Me.txt_SALETAX_LINE_57_A.Tag = "SALETAX-LINE_57_A"
        Me.txt_SALETAX_LINE_57_A.Text = "0"
        Me.txt_SALETAX_LINE_57_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_57_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(560, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 13)
        Me.Label12.TabIndex = 354
        Me.Label12.Text = "4."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(560, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 13)
        Me.Label13.TabIndex = 355
        Me.Label13.Text = "5."
        '
        'txt_SALETAX_LINE_58_A
        '
        Me.txt_SALETAX_LINE_58_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_58_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_58_A.Location = New System.Drawing.Point(737, 122)
        Me.txt_SALETAX_LINE_58_A.MaxLength = 10
        Me.txt_SALETAX_LINE_58_A.Name = "txt_SALETAX_LINE_58_A"
        Me.txt_SALETAX_LINE_58_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_58_A.TabIndex = 24
        Me.txt_SALETAX_LINE_58_A.Tag = "SALETAX-LINE_58_A"
        Me.txt_SALETAX_LINE_58_A.Text = "0"
        Me.txt_SALETAX_LINE_58_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_58_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_58
        '
        Me.txt_SALETAX_LINE_58.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_58.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_58.Location = New System.Drawing.Point(826, 122)
        Me.txt_SALETAX_LINE_58.MaxLength = 10
        Me.txt_SALETAX_LINE_58.Name = "txt_SALETAX_LINE_58"
        Me.txt_SALETAX_LINE_58.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_58.TabIndex = 25
        Me.txt_SALETAX_LINE_58.Tag = "SALETAX-LINE_58"
        Me.txt_SALETAX_LINE_58.Text = "0"
        Me.txt_SALETAX_LINE_58.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_58.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_59_A
        '
        Me.txt_SALETAX_LINE_59_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_59_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_59_A.Location = New System.Drawing.Point(737, 150)
        Me.txt_SALETAX_LINE_59_A.MaxLength = 10
        Me.txt_SALETAX_LINE_59_A.Name = "txt_SALETAX_LINE_59_A"
        Me.txt_SALETAX_LINE_59_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_59_A.TabIndex = 26
        Me.txt_SALETAX_LINE_59_A.Tag = "SALETAX-LINE_59_A"
        Me.txt_SALETAX_LINE_59_A.Text = "0"
        Me.txt_SALETAX_LINE_59_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_59_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_59
        '
        Me.txt_SALETAX_LINE_59.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_59.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_59.Location = New System.Drawing.Point(826, 150)
        Me.txt_SALETAX_LINE_59.MaxLength = 10
        Me.txt_SALETAX_LINE_59.Name = "txt_SALETAX_LINE_59"
        Me.txt_SALETAX_LINE_59.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_59.TabIndex = 27
        Me.txt_SALETAX_LINE_59.Tag = "SALETAX-LINE_59"
        Me.txt_SALETAX_LINE_59.Text = "0"
        Me.txt_SALETAX_LINE_59.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_59.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(557, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 13)
        Me.Label14.TabIndex = 360
        Me.Label14.Text = "SECTION C. Partial Exemptions"
        '
        'txt_SALETAX_LINE_64_A
        '
        Me.txt_SALETAX_LINE_64_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_64_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_64_A.Location = New System.Drawing.Point(737, 197)
        Me.txt_SALETAX_LINE_64_A.MaxLength = 10
        Me.txt_SALETAX_LINE_64_A.Name = "txt_SALETAX_LINE_64_A"
        Me.txt_SALETAX_LINE_64_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_64_A.TabIndex = 28
        Me.txt_SALETAX_LINE_64_A.Tag = "SALETAX-LINE_64_A"
        Me.txt_SALETAX_LINE_64_A.Text = "0"
        Me.txt_SALETAX_LINE_64_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_64_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_64
        '
        Me.txt_SALETAX_LINE_64.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_64.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_64.Location = New System.Drawing.Point(826, 197)
        Me.txt_SALETAX_LINE_64.MaxLength = 10
        Me.txt_SALETAX_LINE_64.Name = "txt_SALETAX_LINE_64"
        Me.txt_SALETAX_LINE_64.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_64.TabIndex = 29
        Me.txt_SALETAX_LINE_64.Tag = "SALETAX-LINE_64"
        Me.txt_SALETAX_LINE_64.Text = "0"
        Me.txt_SALETAX_LINE_64.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_64.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(560, 229)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 13)
        Me.Label49.TabIndex = 372
        Me.Label49.Text = "2."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(560, 247)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 13)
        Me.Label50.TabIndex = 373
        Me.Label50.Text = "3."
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(560, 274)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 13)
        Me.Label52.TabIndex = 374
        Me.Label52.Text = "4."
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(560, 304)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 13)
        Me.Label54.TabIndex = 375
        Me.Label54.Text = "5."
        '
        'txt_SALETAX_LINE_65_A
        '
        Me.txt_SALETAX_LINE_65_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_65_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_65_A.Location = New System.Drawing.Point(737, 225)
        Me.txt_SALETAX_LINE_65_A.MaxLength = 10
        Me.txt_SALETAX_LINE_65_A.Name = "txt_SALETAX_LINE_65_A"
        Me.txt_SALETAX_LINE_65_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_65_A.TabIndex = 30
        Me.txt_SALETAX_LINE_65_A.Tag = "SALETAX-LINE_65_A"
        Me.txt_SALETAX_LINE_65_A.Text = "0"
        Me.txt_SALETAX_LINE_65_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_65_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_66_A
        '
        Me.txt_SALETAX_LINE_66_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_66_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_66_A.Location = New System.Drawing.Point(737, 252)
        Me.txt_SALETAX_LINE_66_A.MaxLength = 10
        Me.txt_SALETAX_LINE_66_A.Name = "txt_SALETAX_LINE_66_A"
        Me.txt_SALETAX_LINE_66_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_66_A.TabIndex = 32
        Me.txt_SALETAX_LINE_66_A.Tag = "SALETAX-LINE_66_A"
        Me.txt_SALETAX_LINE_66_A.Text = "0"
        Me.txt_SALETAX_LINE_66_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_66_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_67_A
        '
        Me.txt_SALETAX_LINE_67_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_67_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_67_A.Location = New System.Drawing.Point(737, 281)
        Me.txt_SALETAX_LINE_67_A.MaxLength = 10
        Me.txt_SALETAX_LINE_67_A.Name = "txt_SALETAX_LINE_67_A"
        Me.txt_SALETAX_LINE_67_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_67_A.TabIndex = 34
        Me.txt_SALETAX_LINE_67_A.Tag = "SALETAX-LINE_67_A"
        Me.txt_SALETAX_LINE_67_A.Text = "0"
        Me.txt_SALETAX_LINE_67_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_67_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_68_A
        '
        Me.txt_SALETAX_LINE_68_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_68_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_68_A.Location = New System.Drawing.Point(737, 309)
        Me.txt_SALETAX_LINE_68_A.MaxLength = 10
        Me.txt_SALETAX_LINE_68_A.Name = "txt_SALETAX_LINE_68_A"
        Me.txt_SALETAX_LINE_68_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_68_A.TabIndex = 36
        Me.txt_SALETAX_LINE_68_A.Tag = "SALETAX-LINE_68_A"
        Me.txt_SALETAX_LINE_68_A.Text = "0"
        Me.txt_SALETAX_LINE_68_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_68_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_65
        '
        Me.txt_SALETAX_LINE_65.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_65.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_65.Location = New System.Drawing.Point(826, 224)
        Me.txt_SALETAX_LINE_65.MaxLength = 10
        Me.txt_SALETAX_LINE_65.Name = "txt_SALETAX_LINE_65"
        Me.txt_SALETAX_LINE_65.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_65.TabIndex = 31
        Me.txt_SALETAX_LINE_65.Tag = "SALETAX-LINE_65"
        Me.txt_SALETAX_LINE_65.Text = "0"
        Me.txt_SALETAX_LINE_65.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_65.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_66
        '
        Me.txt_SALETAX_LINE_66.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_66.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_66.Location = New System.Drawing.Point(826, 252)
        Me.txt_SALETAX_LINE_66.MaxLength = 10
        Me.txt_SALETAX_LINE_66.Name = "txt_SALETAX_LINE_66"
        Me.txt_SALETAX_LINE_66.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_66.TabIndex = 33
        Me.txt_SALETAX_LINE_66.Tag = "SALETAX-LINE_66"
        Me.txt_SALETAX_LINE_66.Text = "0"
        Me.txt_SALETAX_LINE_66.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_66.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_67
        '
        Me.txt_SALETAX_LINE_67.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_67.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_67.Location = New System.Drawing.Point(826, 281)
        Me.txt_SALETAX_LINE_67.MaxLength = 10
        Me.txt_SALETAX_LINE_67.Name = "txt_SALETAX_LINE_67"
        Me.txt_SALETAX_LINE_67.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_67.TabIndex = 35
        Me.txt_SALETAX_LINE_67.Tag = "SALETAX-LINE_67"
        Me.txt_SALETAX_LINE_67.Text = "0"
        Me.txt_SALETAX_LINE_67.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_67.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_68
        '
        Me.txt_SALETAX_LINE_68.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_68.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_68.Location = New System.Drawing.Point(826, 309)
        Me.txt_SALETAX_LINE_68.MaxLength = 10
        Me.txt_SALETAX_LINE_68.Name = "txt_SALETAX_LINE_68"
        Me.txt_SALETAX_LINE_68.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_68.TabIndex = 37
        Me.txt_SALETAX_LINE_68.Tag = "SALETAX-LINE_68"
        Me.txt_SALETAX_LINE_68.Text = "0"
        Me.txt_SALETAX_LINE_68.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_68.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_1
        '
        Me.txt_SALETAX_LINE_1.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_1.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_1.Location = New System.Drawing.Point(370, 30)
        Me.txt_SALETAX_LINE_1.MaxLength = 11
        Me.txt_SALETAX_LINE_1.Name = "txt_SALETAX_LINE_1"
        Me.txt_SALETAX_LINE_1.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_1.TabIndex = 1
        Me.txt_SALETAX_LINE_1.Tag = "SALETAX-LINE_1"
        Me.txt_SALETAX_LINE_1.Text = "0"
        Me.txt_SALETAX_LINE_1.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_1_A
        '
        Me.txt_SALETAX_LINE_1_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_1_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_1_A.Location = New System.Drawing.Point(281, 30)
        Me.txt_SALETAX_LINE_1_A.MaxLength = 11
        Me.txt_SALETAX_LINE_1_A.Name = "txt_SALETAX_LINE_1_A"
        Me.txt_SALETAX_LINE_1_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_1_A.TabIndex = 0
        Me.txt_SALETAX_LINE_1_A.Tag = "SALETAX-LINE_1_A"
        Me.txt_SALETAX_LINE_1_A.Text = "0"
        Me.txt_SALETAX_LINE_1_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_1_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_2
        '
        Me.txt_SALETAX_LINE_2.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_2.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_2.Location = New System.Drawing.Point(370, 54)
        Me.txt_SALETAX_LINE_2.MaxLength = 11
        Me.txt_SALETAX_LINE_2.Name = "txt_SALETAX_LINE_2"
        Me.txt_SALETAX_LINE_2.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_2.TabIndex = 3
        Me.txt_SALETAX_LINE_2.Tag = "SALETAX-LINE_2"
        Me.txt_SALETAX_LINE_2.Text = "0"
        Me.txt_SALETAX_LINE_2.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_2_A
        '
        Me.txt_SALETAX_LINE_2_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_2_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_2_A.Location = New System.Drawing.Point(281, 54)
        Me.txt_SALETAX_LINE_2_A.MaxLength = 11
        Me.txt_SALETAX_LINE_2_A.Name = "txt_SALETAX_LINE_2_A"
        Me.txt_SALETAX_LINE_2_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_2_A.TabIndex = 2
        Me.txt_SALETAX_LINE_2_A.Tag = "SALETAX-LINE_2_A"
        Me.txt_SALETAX_LINE_2_A.Text = "0"
        Me.txt_SALETAX_LINE_2_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_2_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_50_A
        '
        Me.txt_SALETAX_LINE_50_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_50_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_50_A.Location = New System.Drawing.Point(280, 92)
        Me.txt_SALETAX_LINE_50_A.MaxLength = 10
        Me.txt_SALETAX_LINE_50_A.Name = "txt_SALETAX_LINE_50_A"
        Me.txt_SALETAX_LINE_50_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_50_A.TabIndex = 4
        Me.txt_SALETAX_LINE_50_A.Tag = "SALETAX-LINE_50_A"
        Me.txt_SALETAX_LINE_50_A.Text = "0"
        Me.txt_SALETAX_LINE_50_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_50_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_50
        '
        Me.txt_SALETAX_LINE_50.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_50.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_50.Location = New System.Drawing.Point(369, 92)
        Me.txt_SALETAX_LINE_50.MaxLength = 10
        Me.txt_SALETAX_LINE_50.Name = "txt_SALETAX_LINE_50"
        Me.txt_SALETAX_LINE_50.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_50.TabIndex = 5
        Me.txt_SALETAX_LINE_50.Tag = "SALETAX-LINE_50"
        Me.txt_SALETAX_LINE_50.Text = "0"
        Me.txt_SALETAX_LINE_50.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_50.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_51_A
        '
        Me.txt_SALETAX_LINE_51_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_51_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_51_A.Location = New System.Drawing.Point(280, 120)
        Me.txt_SALETAX_LINE_51_A.MaxLength = 10
        Me.txt_SALETAX_LINE_51_A.Name = "txt_SALETAX_LINE_51_A"
        Me.txt_SALETAX_LINE_51_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_51_A.TabIndex = 6
        Me.txt_SALETAX_LINE_51_A.Tag = "SALETAX-LINE_51_A"
        Me.txt_SALETAX_LINE_51_A.Text = "0"
        Me.txt_SALETAX_LINE_51_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_51_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_51
        '
        Me.txt_SALETAX_LINE_51.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_51.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_51.Location = New System.Drawing.Point(369, 120)
        Me.txt_SALETAX_LINE_51.MaxLength = 10
        Me.txt_SALETAX_LINE_51.Name = "txt_SALETAX_LINE_51"
        Me.txt_SALETAX_LINE_51.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_51.TabIndex = 7
        Me.txt_SALETAX_LINE_51.Tag = "SALETAX-LINE_51"
        Me.txt_SALETAX_LINE_51.Text = "0"
        Me.txt_SALETAX_LINE_51.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_51.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_52_A
        '
        Me.txt_SALETAX_LINE_52_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_52_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_52_A.Location = New System.Drawing.Point(280, 143)
        Me.txt_SALETAX_LINE_52_A.MaxLength = 10
        Me.txt_SALETAX_LINE_52_A.Name = "txt_SALETAX_LINE_52_A"
        Me.txt_SALETAX_LINE_52_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_52_A.TabIndex = 8
        Me.txt_SALETAX_LINE_52_A.Tag = "SALETAX-LINE_52_A"
        Me.txt_SALETAX_LINE_52_A.Text = "0"
        Me.txt_SALETAX_LINE_52_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_52_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_52
        '
        Me.txt_SALETAX_LINE_52.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_52.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_52.Location = New System.Drawing.Point(369, 143)
        Me.txt_SALETAX_LINE_52.MaxLength = 10
        Me.txt_SALETAX_LINE_52.Name = "txt_SALETAX_LINE_52"
        Me.txt_SALETAX_LINE_52.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_52.TabIndex = 9
        Me.txt_SALETAX_LINE_52.Tag = "SALETAX-LINE_52"
        Me.txt_SALETAX_LINE_52.Text = "0"
        Me.txt_SALETAX_LINE_52.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_52.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_53_A
        '
        Me.txt_SALETAX_LINE_53_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_53_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_53_A.Location = New System.Drawing.Point(280, 167)
        Me.txt_SALETAX_LINE_53_A.MaxLength = 10
        Me.txt_SALETAX_LINE_53_A.Name = "txt_SALETAX_LINE_53_A"
        Me.txt_SALETAX_LINE_53_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_53_A.TabIndex = 10
        Me.txt_SALETAX_LINE_53_A.Tag = "SALETAX-LINE_53_A"
        Me.txt_SALETAX_LINE_53_A.Text = "0"
        Me.txt_SALETAX_LINE_53_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_53_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_53
        '
        Me.txt_SALETAX_LINE_53.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_53.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_53.Location = New System.Drawing.Point(369, 167)
        Me.txt_SALETAX_LINE_53.MaxLength = 10
        Me.txt_SALETAX_LINE_53.Name = "txt_SALETAX_LINE_53"
        Me.txt_SALETAX_LINE_53.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_53.TabIndex = 11
        Me.txt_SALETAX_LINE_53.Tag = "SALETAX-LINE_53"
        Me.txt_SALETAX_LINE_53.Text = "0"
        Me.txt_SALETAX_LINE_53.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_53.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_54_A
        '
        Me.txt_SALETAX_LINE_54_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_54_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_54_A.Location = New System.Drawing.Point(280, 190)
        Me.txt_SALETAX_LINE_54_A.MaxLength = 10
        Me.txt_SALETAX_LINE_54_A.Name = "txt_SALETAX_LINE_54_A"
        Me.txt_SALETAX_LINE_54_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_54_A.TabIndex = 12
        Me.txt_SALETAX_LINE_54_A.Tag = "SALETAX-LINE_54_A"
        Me.txt_SALETAX_LINE_54_A.Text = "0"
        Me.txt_SALETAX_LINE_54_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_54_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_54
        '
        Me.txt_SALETAX_LINE_54.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_54.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_54.Location = New System.Drawing.Point(369, 190)
        Me.txt_SALETAX_LINE_54.MaxLength = 10
        Me.txt_SALETAX_LINE_54.Name = "txt_SALETAX_LINE_54"
        Me.txt_SALETAX_LINE_54.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_54.TabIndex = 13
        Me.txt_SALETAX_LINE_54.Tag = "SALETAX-LINE_54"
        Me.txt_SALETAX_LINE_54.Text = "0"
        Me.txt_SALETAX_LINE_54.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_54.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_55_A
        '
        Me.txt_SALETAX_LINE_55_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_55_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_55_A.Location = New System.Drawing.Point(280, 213)
        Me.txt_SALETAX_LINE_55_A.MaxLength = 10
        Me.txt_SALETAX_LINE_55_A.Name = "txt_SALETAX_LINE_55_A"
        Me.txt_SALETAX_LINE_55_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_55_A.TabIndex = 14
        Me.txt_SALETAX_LINE_55_A.Tag = "SALETAX-LINE_55_A"
        Me.txt_SALETAX_LINE_55_A.Text = "0"
        Me.txt_SALETAX_LINE_55_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_55_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_55
        '
        Me.txt_SALETAX_LINE_55.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_55.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_55.Location = New System.Drawing.Point(369, 213)
        Me.txt_SALETAX_LINE_55.MaxLength = 10
        Me.txt_SALETAX_LINE_55.Name = "txt_SALETAX_LINE_55"
        Me.txt_SALETAX_LINE_55.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_55.TabIndex = 15
        Me.txt_SALETAX_LINE_55.Tag = "SALETAX-LINE_55"
        Me.txt_SALETAX_LINE_55.Text = "0"
        Me.txt_SALETAX_LINE_55.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_55.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_90_A
        '
        Me.txt_SALETAX_LINE_90_A.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_90_A.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_90_A.Location = New System.Drawing.Point(280, 236)
        Me.txt_SALETAX_LINE_90_A.MaxLength = 10
        Me.txt_SALETAX_LINE_90_A.Name = "txt_SALETAX_LINE_90_A"
        Me.txt_SALETAX_LINE_90_A.ReadOnly = True
        Me.txt_SALETAX_LINE_90_A.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_90_A.TabIndex = 409
        Me.txt_SALETAX_LINE_90_A.TabStop = False
        Me.txt_SALETAX_LINE_90_A.Tag = "SALETAX-LINE_90_A"
        Me.txt_SALETAX_LINE_90_A.Text = "0"
        Me.txt_SALETAX_LINE_90_A.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_90_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_SALETAX_LINE_90
        '
        Me.txt_SALETAX_LINE_90.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.txt_SALETAX_LINE_90.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.txt_SALETAX_LINE_90.Location = New System.Drawing.Point(369, 236)
        Me.txt_SALETAX_LINE_90.MaxLength = 10
        Me.txt_SALETAX_LINE_90.Name = "txt_SALETAX_LINE_90"
        Me.txt_SALETAX_LINE_90.ReadOnly = True
        Me.txt_SALETAX_LINE_90.Size = New System.Drawing.Size(85, 21)
        Me.txt_SALETAX_LINE_90.TabIndex = 410
        Me.txt_SALETAX_LINE_90.TabStop = False
        Me.txt_SALETAX_LINE_90.Tag = "SALETAX-LINE_90"
        Me.txt_SALETAX_LINE_90.Text = "0"
        Me.txt_SALETAX_LINE_90.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txt_SALETAX_LINE_90.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(290, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 411
        Me.Label4.Text = "COLUMN A"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(379, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 412
        Me.Label5.Text = "COLUMN B"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(456, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 15)
        Me.Label6.TabIndex = 413
        Me.Label6.Text = "TOTAL A AND B"
        '
        'cmdAddDuductionsA
        '
        Me.cmdAddDuductionsA.Appearance = Janus.Windows.UI.Appearance.Office2007
        Me.cmdAddDuductionsA.HighlightActiveButton = False
        Me.cmdAddDuductionsA.Location = New System.Drawing.Point(280, 261)
        Me.cmdAddDuductionsA.Name = "cmdAddDuductionsA"
        Me.cmdAddDuductionsA.ShowFocusRectangle = False
        Me.cmdAddDuductionsA.Size = New System.Drawing.Size(85, 21)
        Me.cmdAddDuductionsA.TabIndex = 16
        Me.cmdAddDuductionsA.Text = "Edit OTHER A"
        Me.cmdAddDuductionsA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txt_TAXRETURN_ROUNDING
        '
        Me.txt_TAXRETURN_ROUNDING.Location = New System.Drawing.Point(458, 292)
        Me.txt_TAXRETURN_ROUNDING.MaxLength = 2
        Me.txt_TAXRETURN_ROUNDING.Name = "txt_TAXRETURN_ROUNDING"
        Me.txt_TAXRETURN_ROUNDING.Size = New System.Drawing.Size(86, 21)
        Me.txt_TAXRETURN_ROUNDING.TabIndex = 18
        Me.txt_TAXRETURN_ROUNDING.Tag = "TAXRETURN-ROUNDING"
        Me.txt_TAXRETURN_ROUNDING.Text = "0"
        Me.txt_TAXRETURN_ROUNDING.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_TAXRETURN_ROUNDING.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'lbSalesTaxRoundingAdjustment
        '
        Me.lbSalesTaxRoundingAdjustment.AutoSize = True
        Me.lbSalesTaxRoundingAdjustment.BackColor = System.Drawing.Color.Transparent
        Me.lbSalesTaxRoundingAdjustment.Cursor = System.Windows.Forms.Cursors.Help
        Me.lbSalesTaxRoundingAdjustment.Location = New System.Drawing.Point(292, 300)
        Me.lbSalesTaxRoundingAdjustment.Name = "lbSalesTaxRoundingAdjustment"
        Me.lbSalesTaxRoundingAdjustment.Size = New System.Drawing.Size(166, 13)
        Me.lbSalesTaxRoundingAdjustment.TabIndex = 416
        Me.lbSalesTaxRoundingAdjustment.Text = "Sales Tax Rounding Adjustment :"
        '
        'cmdAddDuductionsB
        '
        Me.cmdAddDuductionsB.Appearance = Janus.Windows.UI.Appearance.Office2007
        Me.cmdAddDuductionsB.HighlightActiveButton = False
        Me.cmdAddDuductionsB.Location = New System.Drawing.Point(369, 261)
        Me.cmdAddDuductionsB.Name = "cmdAddDuductionsB"
        Me.cmdAddDuductionsB.ShowFocusRectangle = False
        Me.cmdAddDuductionsB.Size = New System.Drawing.Size(85, 21)
        Me.cmdAddDuductionsB.TabIndex = 17
        Me.cmdAddDuductionsB.Text = "Edit OTHER B"
        Me.cmdAddDuductionsB.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txt_TAXRETURN_OTHER
        '
        Me.txt_TAXRETURN_OTHER.BackColor = System.Drawing.SystemColors.Info
        Me.txt_TAXRETURN_OTHER.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.txt_TAXRETURN_OTHER.Location = New System.Drawing.Point(10, 263)
        Me.txt_TAXRETURN_OTHER.MaxLength = 255
        Me.txt_TAXRETURN_OTHER.Name = "txt_TAXRETURN_OTHER"
        Me.txt_TAXRETURN_OTHER.Size = New System.Drawing.Size(73, 19)
        Me.txt_TAXRETURN_OTHER.TabIndex = 417
        Me.txt_TAXRETURN_OTHER.Tag = "TAXRETURN-OTHER"
        Me.txt_TAXRETURN_OTHER.Visible = False
        Me.txt_TAXRETURN_OTHER.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_TAXRETURN_OTHER_A
        '
        Me.txt_TAXRETURN_OTHER_A.BackColor = System.Drawing.SystemColors.Info
        Me.txt_TAXRETURN_OTHER_A.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.txt_TAXRETURN_OTHER_A.Location = New System.Drawing.Point(89, 264)
        Me.txt_TAXRETURN_OTHER_A.MaxLength = 255
        Me.txt_TAXRETURN_OTHER_A.Name = "txt_TAXRETURN_OTHER_A"
        Me.txt_TAXRETURN_OTHER_A.Size = New System.Drawing.Size(73, 19)
        Me.txt_TAXRETURN_OTHER_A.TabIndex = 418
        Me.txt_TAXRETURN_OTHER_A.Tag = "TAXRETURN-OTHER_A"
        Me.txt_TAXRETURN_OTHER_A.Visible = False
        Me.txt_TAXRETURN_OTHER_A.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UIGBLastPeriodSaleTax3
        '
        Me.UIGBLastPeriodSaleTax3.BackColor = System.Drawing.SystemColors.Info
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label62)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label63)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox2)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox4)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox6)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox8)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox10)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox12)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox14)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox15)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox17)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label7)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label8)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label9)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label10)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label11)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label15)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label16)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label17)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.Label19)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox1)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox3)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox5)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox7)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox9)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox11)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox13)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox16)
        Me.UIGBLastPeriodSaleTax3.Controls.Add(Me.NumericEditBox18)
        Me.UIGBLastPeriodSaleTax3.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UIGBLastPeriodSaleTax3.Location = New System.Drawing.Point(76, 10)
        Me.UIGBLastPeriodSaleTax3.Name = "UIGBLastPeriodSaleTax3"
        Me.UIGBLastPeriodSaleTax3.Size = New System.Drawing.Size(202, 255)
        Me.UIGBLastPeriodSaleTax3.TabIndex = 419
        Me.UIGBLastPeriodSaleTax3.Tag = "Exclude"
        Me.UIGBLastPeriodSaleTax3.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.UIGBLastPeriodSaleTax3.TextOffset = 0
        Me.UIGBLastPeriodSaleTax3.Visible = False
        Me.UIGBLastPeriodSaleTax3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(123, 4)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(67, 13)
        Me.Label62.TabIndex = 439
        Me.Label62.Text = "COLUMN B"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(38, 4)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(67, 13)
        Me.Label63.TabIndex = 438
        Me.Label63.Text = "COLUMN A"
        '
        'NumericEditBox2
        '
        Me.NumericEditBox2.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox2.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox2.Location = New System.Drawing.Point(25, 226)
        Me.NumericEditBox2.MaxLength = 10
        Me.NumericEditBox2.Name = "NumericEditBox2"
        Me.NumericEditBox2.ReadOnly = True
        Me.NumericEditBox2.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox2.TabIndex = 427
        Me.NumericEditBox2.TabStop = False
        Me.NumericEditBox2.Tag = "SALETAX-LINE_90_A"
        Me.NumericEditBox2.Text = "0"
        Me.NumericEditBox2.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox4
        '
        Me.NumericEditBox4.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox4.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox4.Location = New System.Drawing.Point(25, 203)
        Me.NumericEditBox4.MaxLength = 10
        Me.NumericEditBox4.Name = "NumericEditBox4"
        Me.NumericEditBox4.ReadOnly = True
        Me.NumericEditBox4.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox4.TabIndex = 425
        Me.NumericEditBox4.Tag = "SALETAX-LINE_55_A"
        Me.NumericEditBox4.Text = "0"
        Me.NumericEditBox4.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox6
        '
        Me.NumericEditBox6.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox6.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox6.Location = New System.Drawing.Point(25, 180)
        Me.NumericEditBox6.MaxLength = 10
        Me.NumericEditBox6.Name = "NumericEditBox6"
        Me.NumericEditBox6.ReadOnly = True
        Me.NumericEditBox6.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox6.TabIndex = 423
        Me.NumericEditBox6.Tag = "SALETAX-LINE_54_A"
        Me.NumericEditBox6.Text = "0"
        Me.NumericEditBox6.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox8
        '
        Me.NumericEditBox8.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox8.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox8.Location = New System.Drawing.Point(25, 157)
        Me.NumericEditBox8.MaxLength = 10
        Me.NumericEditBox8.Name = "NumericEditBox8"
        Me.NumericEditBox8.ReadOnly = True
        Me.NumericEditBox8.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox8.TabIndex = 421
        Me.NumericEditBox8.Tag = "SALETAX-LINE_53_A"
        Me.NumericEditBox8.Text = "0"
        Me.NumericEditBox8.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox8.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox10
        '
        Me.NumericEditBox10.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox10.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox10.Location = New System.Drawing.Point(25, 133)
        Me.NumericEditBox10.MaxLength = 10
        Me.NumericEditBox10.Name = "NumericEditBox10"
        Me.NumericEditBox10.ReadOnly = True
        Me.NumericEditBox10.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox10.TabIndex = 419
        Me.NumericEditBox10.Tag = "SALETAX-LINE_52_A"
        Me.NumericEditBox10.Text = "0"
        Me.NumericEditBox10.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox10.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox12
        '
        Me.NumericEditBox12.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox12.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox12.Location = New System.Drawing.Point(25, 110)
        Me.NumericEditBox12.MaxLength = 10
        Me.NumericEditBox12.Name = "NumericEditBox12"
        Me.NumericEditBox12.ReadOnly = True
        Me.NumericEditBox12.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox12.TabIndex = 417
        Me.NumericEditBox12.Tag = "SALETAX-LINE_51_A"
        Me.NumericEditBox12.Text = "0"
        Me.NumericEditBox12.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox12.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox14
        '
        Me.NumericEditBox14.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox14.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox14.Location = New System.Drawing.Point(25, 82)
        Me.NumericEditBox14.MaxLength = 10
        Me.NumericEditBox14.Name = "NumericEditBox14"
        Me.NumericEditBox14.ReadOnly = True
        Me.NumericEditBox14.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox14.TabIndex = 415
        Me.NumericEditBox14.Tag = "SALETAX-LINE_50_A"
        Me.NumericEditBox14.Text = "0"
        Me.NumericEditBox14.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox14.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox15
        '
        Me.NumericEditBox15.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox15.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox15.Location = New System.Drawing.Point(26, 44)
        Me.NumericEditBox15.MaxLength = 11
        Me.NumericEditBox15.Name = "NumericEditBox15"
        Me.NumericEditBox15.ReadOnly = True
        Me.NumericEditBox15.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox15.TabIndex = 413
        Me.NumericEditBox15.Tag = "SALETAX-LINE_2_A"
        Me.NumericEditBox15.Text = "0"
        Me.NumericEditBox15.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox15.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox17
        '
        Me.NumericEditBox17.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox17.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox17.Location = New System.Drawing.Point(26, 20)
        Me.NumericEditBox17.MaxLength = 11
        Me.NumericEditBox17.Name = "NumericEditBox17"
        Me.NumericEditBox17.ReadOnly = True
        Me.NumericEditBox17.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox17.TabIndex = 411
        Me.NumericEditBox17.Tag = "SALETAX-LINE_1_A"
        Me.NumericEditBox17.Text = "0"
        Me.NumericEditBox17.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox17.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 206)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 436
        Me.Label7.Text = "55."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 435
        Me.Label8.Text = "54."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 434
        Me.Label9.Text = "53."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 433
        Me.Label10.Text = "52."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 432
        Me.Label11.Text = "51."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 431
        Me.Label15.Text = "50."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 13)
        Me.Label16.TabIndex = 430
        Me.Label16.Text = "2."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(11, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 13)
        Me.Label17.TabIndex = 429
        Me.Label17.Text = "1."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 229)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 437
        Me.Label19.Text = "90."
        '
        'NumericEditBox1
        '
        Me.NumericEditBox1.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox1.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox1.Location = New System.Drawing.Point(114, 226)
        Me.NumericEditBox1.MaxLength = 10
        Me.NumericEditBox1.Name = "NumericEditBox1"
        Me.NumericEditBox1.ReadOnly = True
        Me.NumericEditBox1.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox1.TabIndex = 428
        Me.NumericEditBox1.TabStop = False
        Me.NumericEditBox1.Tag = "SALETAX-LINE_90"
        Me.NumericEditBox1.Text = "0"
        Me.NumericEditBox1.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox3
        '
        Me.NumericEditBox3.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox3.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox3.Location = New System.Drawing.Point(114, 203)
        Me.NumericEditBox3.MaxLength = 10
        Me.NumericEditBox3.Name = "NumericEditBox3"
        Me.NumericEditBox3.ReadOnly = True
        Me.NumericEditBox3.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox3.TabIndex = 426
        Me.NumericEditBox3.Tag = "SALETAX-LINE_55"
        Me.NumericEditBox3.Text = "0"
        Me.NumericEditBox3.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox5
        '
        Me.NumericEditBox5.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox5.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox5.Location = New System.Drawing.Point(114, 180)
        Me.NumericEditBox5.MaxLength = 10
        Me.NumericEditBox5.Name = "NumericEditBox5"
        Me.NumericEditBox5.ReadOnly = True
        Me.NumericEditBox5.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox5.TabIndex = 424
        Me.NumericEditBox5.Tag = "SALETAX-LINE_54"
        Me.NumericEditBox5.Text = "0"
        Me.NumericEditBox5.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox7
        '
        Me.NumericEditBox7.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox7.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox7.Location = New System.Drawing.Point(114, 157)
        Me.NumericEditBox7.MaxLength = 10
        Me.NumericEditBox7.Name = "NumericEditBox7"
        Me.NumericEditBox7.ReadOnly = True
        Me.NumericEditBox7.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox7.TabIndex = 422
        Me.NumericEditBox7.Tag = "SALETAX-LINE_53"
        Me.NumericEditBox7.Text = "0"
        Me.NumericEditBox7.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox9
        '
        Me.NumericEditBox9.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox9.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox9.Location = New System.Drawing.Point(114, 133)
        Me.NumericEditBox9.MaxLength = 10
        Me.NumericEditBox9.Name = "NumericEditBox9"
        Me.NumericEditBox9.ReadOnly = True
        Me.NumericEditBox9.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox9.TabIndex = 420
        Me.NumericEditBox9.Tag = "SALETAX-LINE_52"
        Me.NumericEditBox9.Text = "0"
        Me.NumericEditBox9.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox9.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox11
        '
        Me.NumericEditBox11.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox11.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox11.Location = New System.Drawing.Point(114, 110)
        Me.NumericEditBox11.MaxLength = 10
        Me.NumericEditBox11.Name = "NumericEditBox11"
        Me.NumericEditBox11.ReadOnly = True
        Me.NumericEditBox11.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox11.TabIndex = 418
        Me.NumericEditBox11.Tag = "SALETAX-LINE_51"
        Me.NumericEditBox11.Text = "0"
        Me.NumericEditBox11.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox11.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox13
        '
        Me.NumericEditBox13.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox13.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox13.Location = New System.Drawing.Point(114, 82)
        Me.NumericEditBox13.MaxLength = 10
        Me.NumericEditBox13.Name = "NumericEditBox13"
        Me.NumericEditBox13.ReadOnly = True
        Me.NumericEditBox13.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox13.TabIndex = 416
        Me.NumericEditBox13.Tag = "SALETAX-LINE_50"
        Me.NumericEditBox13.Text = "0"
        Me.NumericEditBox13.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox13.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox16
        '
        Me.NumericEditBox16.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox16.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox16.Location = New System.Drawing.Point(115, 44)
        Me.NumericEditBox16.MaxLength = 11
        Me.NumericEditBox16.Name = "NumericEditBox16"
        Me.NumericEditBox16.ReadOnly = True
        Me.NumericEditBox16.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox16.TabIndex = 414
        Me.NumericEditBox16.Tag = "SALETAX-LINE_2"
        Me.NumericEditBox16.Text = "0"
        Me.NumericEditBox16.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox16.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox18
        '
        Me.NumericEditBox18.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox18.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox18.Location = New System.Drawing.Point(115, 20)
        Me.NumericEditBox18.MaxLength = 11
        Me.NumericEditBox18.Name = "NumericEditBox18"
        Me.NumericEditBox18.ReadOnly = True
        Me.NumericEditBox18.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox18.TabIndex = 412
        Me.NumericEditBox18.Tag = "SALETAX-LINE_1"
        Me.NumericEditBox18.Text = "0"
        Me.NumericEditBox18.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox18.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UIGBLastPeriodSaleTax4
        '
        Me.UIGBLastPeriodSaleTax4.BackColor = System.Drawing.SystemColors.Info
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label71)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label72)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox19)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox20)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox21)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox22)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox23)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox24)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox25)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox26)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox27)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox28)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox29)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox30)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox31)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox32)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox33)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox34)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox35)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox36)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox37)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.NumericEditBox38)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label26)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label41)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label44)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label46)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label48)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label56)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label58)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label59)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label60)
        Me.UIGBLastPeriodSaleTax4.Controls.Add(Me.Label61)
        Me.UIGBLastPeriodSaleTax4.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UIGBLastPeriodSaleTax4.Location = New System.Drawing.Point(529, 25)
        Me.UIGBLastPeriodSaleTax4.Name = "UIGBLastPeriodSaleTax4"
        Me.UIGBLastPeriodSaleTax4.Size = New System.Drawing.Size(206, 310)
        Me.UIGBLastPeriodSaleTax4.TabIndex = 420
        Me.UIGBLastPeriodSaleTax4.Tag = "Exclude"
        Me.UIGBLastPeriodSaleTax4.TextAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.UIGBLastPeriodSaleTax4.TextOffset = 0
        Me.UIGBLastPeriodSaleTax4.Visible = False
        Me.UIGBLastPeriodSaleTax4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(126, 1)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(67, 13)
        Me.Label71.TabIndex = 441
        Me.Label71.Text = "COLUMN B"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(37, 1)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(67, 13)
        Me.Label72.TabIndex = 440
        Me.Label72.Text = "COLUMN A"
        '
        'NumericEditBox19
        '
        Me.NumericEditBox19.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox19.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox19.Location = New System.Drawing.Point(117, 284)
        Me.NumericEditBox19.MaxLength = 10
        Me.NumericEditBox19.Name = "NumericEditBox19"
        Me.NumericEditBox19.ReadOnly = True
        Me.NumericEditBox19.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox19.TabIndex = 57
        Me.NumericEditBox19.Tag = "SALETAX-LINE_68"
        Me.NumericEditBox19.Text = "0"
        Me.NumericEditBox19.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox19.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox20
        '
        Me.NumericEditBox20.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox20.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox20.Location = New System.Drawing.Point(117, 256)
        Me.NumericEditBox20.MaxLength = 10
        Me.NumericEditBox20.Name = "NumericEditBox20"
        Me.NumericEditBox20.ReadOnly = True
        Me.NumericEditBox20.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox20.TabIndex = 55
        Me.NumericEditBox20.Tag = "SALETAX-LINE_67"
        Me.NumericEditBox20.Text = "0"
        Me.NumericEditBox20.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox21
        '
        Me.NumericEditBox21.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox21.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox21.Location = New System.Drawing.Point(117, 227)
        Me.NumericEditBox21.MaxLength = 10
        Me.NumericEditBox21.Name = "NumericEditBox21"
        Me.NumericEditBox21.ReadOnly = True
        Me.NumericEditBox21.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox21.TabIndex = 53
        Me.NumericEditBox21.Tag = "SALETAX-LINE_66"
        Me.NumericEditBox21.Text = "0"
        Me.NumericEditBox21.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox21.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox22
        '
        Me.NumericEditBox22.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox22.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox22.Location = New System.Drawing.Point(117, 199)
        Me.NumericEditBox22.MaxLength = 10
        Me.NumericEditBox22.Name = "NumericEditBox22"
        Me.NumericEditBox22.ReadOnly = True
        Me.NumericEditBox22.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox22.TabIndex = 51
        Me.NumericEditBox22.Tag = "SALETAX-LINE_65"
        Me.NumericEditBox22.Text = "0"
        Me.NumericEditBox22.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox22.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox23
        '
        Me.NumericEditBox23.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox23.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox23.Location = New System.Drawing.Point(28, 284)
        Me.NumericEditBox23.MaxLength = 10
        Me.NumericEditBox23.Name = "NumericEditBox23"
        Me.NumericEditBox23.ReadOnly = True
        Me.NumericEditBox23.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox23.TabIndex = 56
        Me.NumericEditBox23.Tag = "SALETAX-LINE_68_A"
        Me.NumericEditBox23.Text = "0"
        Me.NumericEditBox23.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox23.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox24
        '
        Me.NumericEditBox24.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox24.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox24.Location = New System.Drawing.Point(28, 256)
        Me.NumericEditBox24.MaxLength = 10
        Me.NumericEditBox24.Name = "NumericEditBox24"
        Me.NumericEditBox24.ReadOnly = True
        Me.NumericEditBox24.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox24.TabIndex = 54
        Me.NumericEditBox24.Tag = "SALETAX-LINE_67_A"
        Me.NumericEditBox24.Text = "0"
        Me.NumericEditBox24.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox24.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox25
        '
        Me.NumericEditBox25.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox25.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox25.Location = New System.Drawing.Point(28, 227)
        Me.NumericEditBox25.MaxLength = 10
        Me.NumericEditBox25.Name = "NumericEditBox25"
        Me.NumericEditBox25.ReadOnly = True
        Me.NumericEditBox25.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox25.TabIndex = 52
        Me.NumericEditBox25.Tag = "SALETAX-LINE_66_A"
        Me.NumericEditBox25.Text = "0"
        Me.NumericEditBox25.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox25.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox26
        '
        Me.NumericEditBox26.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox26.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox26.Location = New System.Drawing.Point(28, 200)
        Me.NumericEditBox26.MaxLength = 10
        Me.NumericEditBox26.Name = "NumericEditBox26"
        Me.NumericEditBox26.ReadOnly = True
        Me.NumericEditBox26.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox26.TabIndex = 50
        Me.NumericEditBox26.Tag = "SALETAX-LINE_65_A"
        Me.NumericEditBox26.Text = "0"
        Me.NumericEditBox26.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox26.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox27
        '
        Me.NumericEditBox27.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox27.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox27.Location = New System.Drawing.Point(117, 172)
        Me.NumericEditBox27.MaxLength = 10
        Me.NumericEditBox27.Name = "NumericEditBox27"
        Me.NumericEditBox27.ReadOnly = True
        Me.NumericEditBox27.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox27.TabIndex = 49
        Me.NumericEditBox27.Tag = "SALETAX-LINE_64"
        Me.NumericEditBox27.Text = "0"
        Me.NumericEditBox27.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox27.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox28
        '
        Me.NumericEditBox28.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox28.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox28.Location = New System.Drawing.Point(28, 172)
        Me.NumericEditBox28.MaxLength = 10
        Me.NumericEditBox28.Name = "NumericEditBox28"
        Me.NumericEditBox28.ReadOnly = True
        Me.NumericEditBox28.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox28.TabIndex = 48
        Me.NumericEditBox28.Tag = "SALETAX-LINE_64_A"
        Me.NumericEditBox28.Text = "0"
        Me.NumericEditBox28.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox28.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox29
        '
        Me.NumericEditBox29.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox29.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox29.Location = New System.Drawing.Point(117, 125)
        Me.NumericEditBox29.MaxLength = 10
        Me.NumericEditBox29.Name = "NumericEditBox29"
        Me.NumericEditBox29.ReadOnly = True
        Me.NumericEditBox29.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox29.TabIndex = 47
        Me.NumericEditBox29.Tag = "SALETAX-LINE_59"
        Me.NumericEditBox29.Text = "0"
        Me.NumericEditBox29.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox29.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox30
        '
        Me.NumericEditBox30.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox30.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox30.Location = New System.Drawing.Point(28, 125)
        Me.NumericEditBox30.MaxLength = 10
        Me.NumericEditBox30.Name = "NumericEditBox30"
        Me.NumericEditBox30.ReadOnly = True
        Me.NumericEditBox30.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox30.TabIndex = 46
        Me.NumericEditBox30.Tag = "SALETAX-LINE_59_A"
        Me.NumericEditBox30.Text = "0"
        Me.NumericEditBox30.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox30.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox31
        '
        Me.NumericEditBox31.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox31.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox31.Location = New System.Drawing.Point(117, 97)
        Me.NumericEditBox31.MaxLength = 10
        Me.NumericEditBox31.Name = "NumericEditBox31"
        Me.NumericEditBox31.ReadOnly = True
        Me.NumericEditBox31.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox31.TabIndex = 45
        Me.NumericEditBox31.Tag = "SALETAX-LINE_58"
        Me.NumericEditBox31.Text = "0"
        Me.NumericEditBox31.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox31.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox32
        '
        Me.NumericEditBox32.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox32.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox32.Location = New System.Drawing.Point(28, 97)
        Me.NumericEditBox32.MaxLength = 10
        Me.NumericEditBox32.Name = "NumericEditBox32"
        Me.NumericEditBox32.ReadOnly = True
        Me.NumericEditBox32.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox32.TabIndex = 44
        Me.NumericEditBox32.Tag = "SALETAX-LINE_58_A"
        Me.NumericEditBox32.Text = "0"
        Me.NumericEditBox32.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox32.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox33
        '
        Me.NumericEditBox33.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox33.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox33.Location = New System.Drawing.Point(28, 70)
        Me.NumericEditBox33.MaxLength = 10
        Me.NumericEditBox33.Name = "NumericEditBox33"
        Me.NumericEditBox33.ReadOnly = True
        Me.NumericEditBox33.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox33.TabIndex = 42
        Me.NumericEditBox33.Tag = "SALETAX-LINE_57_A"
        Me.NumericEditBox33.Text = "0"
        Me.NumericEditBox33.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox33.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox34
        '
        Me.NumericEditBox34.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox34.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox34.Location = New System.Drawing.Point(117, 70)
        Me.NumericEditBox34.MaxLength = 10
        Me.NumericEditBox34.Name = "NumericEditBox34"
        Me.NumericEditBox34.ReadOnly = True
        Me.NumericEditBox34.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox34.TabIndex = 43
        Me.NumericEditBox34.Tag = "SALETAX-LINE_57"
        Me.NumericEditBox34.Text = "0"
        Me.NumericEditBox34.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox34.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox35
        '
        Me.NumericEditBox35.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox35.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox35.Location = New System.Drawing.Point(28, 43)
        Me.NumericEditBox35.MaxLength = 10
        Me.NumericEditBox35.Name = "NumericEditBox35"
        Me.NumericEditBox35.ReadOnly = True
        Me.NumericEditBox35.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox35.TabIndex = 40
        Me.NumericEditBox35.Tag = "SALETAX-LINE_62_A"
        Me.NumericEditBox35.Text = "0"
        Me.NumericEditBox35.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox35.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox36
        '
        Me.NumericEditBox36.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox36.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox36.Location = New System.Drawing.Point(117, 43)
        Me.NumericEditBox36.MaxLength = 10
        Me.NumericEditBox36.Name = "NumericEditBox36"
        Me.NumericEditBox36.ReadOnly = True
        Me.NumericEditBox36.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox36.TabIndex = 41
        Me.NumericEditBox36.Tag = "SALETAX-LINE_62"
        Me.NumericEditBox36.Text = "0"
        Me.NumericEditBox36.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox36.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox37
        '
        Me.NumericEditBox37.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox37.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox37.Location = New System.Drawing.Point(28, 17)
        Me.NumericEditBox37.MaxLength = 10
        Me.NumericEditBox37.Name = "NumericEditBox37"
        Me.NumericEditBox37.ReadOnly = True
        Me.NumericEditBox37.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox37.TabIndex = 38
        Me.NumericEditBox37.Tag = "SALETAX-LINE_56_A"
        Me.NumericEditBox37.Text = "0"
        Me.NumericEditBox37.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox37.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox38
        '
        Me.NumericEditBox38.AllowParentheses = Janus.Windows.GridEX.TriState.[True]
        Me.NumericEditBox38.EditMode = Janus.Windows.GridEX.NumericEditMode.WhileTyping
        Me.NumericEditBox38.Location = New System.Drawing.Point(117, 17)
        Me.NumericEditBox38.MaxLength = 10
        Me.NumericEditBox38.Name = "NumericEditBox38"
        Me.NumericEditBox38.ReadOnly = True
        Me.NumericEditBox38.Size = New System.Drawing.Size(85, 21)
        Me.NumericEditBox38.TabIndex = 39
        Me.NumericEditBox38.Tag = "SALETAX-LINE_56"
        Me.NumericEditBox38.Text = "0"
        Me.NumericEditBox38.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.NumericEditBox38.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 289)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 13)
        Me.Label26.TabIndex = 385
        Me.Label26.Text = "68."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 259)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 13)
        Me.Label41.TabIndex = 384
        Me.Label41.Text = "67."
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(5, 232)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 13)
        Me.Label44.TabIndex = 383
        Me.Label44.Text = "66."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(5, 214)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(23, 13)
        Me.Label46.TabIndex = 382
        Me.Label46.Text = "65."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(5, 129)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 13)
        Me.Label48.TabIndex = 381
        Me.Label48.Text = "59."
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(5, 101)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 13)
        Me.Label56.TabIndex = 380
        Me.Label56.Text = "58."
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(5, 176)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 13)
        Me.Label58.TabIndex = 378
        Me.Label58.Text = "64."
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(5, 75)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(23, 13)
        Me.Label59.TabIndex = 377
        Me.Label59.Text = "57."
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(5, 46)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 13)
        Me.Label60.TabIndex = 376
        Me.Label60.Text = "62."
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 19)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(23, 21)
        Me.Label61.TabIndex = 379
        Me.Label61.Text = "56."
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(364, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(96, 13)
        Me.Label65.TabIndex = 422
        Me.Label65.Text = "On or after 4-1-09"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(285, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(77, 13)
        Me.Label66.TabIndex = 421
        Me.Label66.Text = "Prior to 4-1-09"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(912, 14)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 15)
        Me.Label64.TabIndex = 425
        Me.Label64.Text = "TOTAL A AND B"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(835, 14)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(67, 13)
        Me.Label67.TabIndex = 424
        Me.Label67.Text = "COLUMN B"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(746, 14)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(67, 13)
        Me.Label68.TabIndex = 423
        Me.Label68.Text = "COLUMN A"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(820, 26)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(96, 13)
        Me.Label69.TabIndex = 427
        Me.Label69.Text = "On or after 4-1-09"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(741, 26)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(77, 13)
        Me.Label70.TabIndex = 426
        Me.Label70.Text = "Prior to 4-1-09"
        '
        'WorkSheetSalesTax2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UIGBLastPeriodSaleTax3)
        Me.Controls.Add(Me.UIGBLastPeriodSaleTax4)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.txt_TAXRETURN_OTHER_A)
        Me.Controls.Add(Me.txt_TAXRETURN_OTHER)
        Me.Controls.Add(Me.cmdAddDuductionsB)
        Me.Controls.Add(Me.cmdAddDuductionsA)
        Me.Controls.Add(Me.txt_TAXRETURN_ROUNDING)
        Me.Controls.Add(Me.lbSalesTaxRoundingAdjustment)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_SALETAX_LINE_90)
        Me.Controls.Add(Me.txt_SALETAX_LINE_90_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_55)
        Me.Controls.Add(Me.txt_SALETAX_LINE_55_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_54)
        Me.Controls.Add(Me.txt_SALETAX_LINE_54_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_53)
        Me.Controls.Add(Me.txt_SALETAX_LINE_53_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_52)
        Me.Controls.Add(Me.txt_SALETAX_LINE_52_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_51)
        Me.Controls.Add(Me.txt_SALETAX_LINE_51_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_50)
        Me.Controls.Add(Me.txt_SALETAX_LINE_50_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_2_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_2)
        Me.Controls.Add(Me.txt_SALETAX_LINE_1_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_1)
        Me.Controls.Add(Me.txt_SALETAX_LINE_68)
        Me.Controls.Add(Me.txt_SALETAX_LINE_67)
        Me.Controls.Add(Me.txt_SALETAX_LINE_66)
        Me.Controls.Add(Me.txt_SALETAX_LINE_65)
        Me.Controls.Add(Me.txt_SALETAX_LINE_68_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_67_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_66_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_65_A)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.txt_SALETAX_LINE_64)
        Me.Controls.Add(Me.txt_SALETAX_LINE_64_A)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txt_SALETAX_LINE_59)
        Me.Controls.Add(Me.txt_SALETAX_LINE_59_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_58)
        Me.Controls.Add(Me.txt_SALETAX_LINE_58_A)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt_SALETAX_LINE_57_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_57)
        Me.Controls.Add(Me.txt_SALETAX_LINE_62_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_62)
        Me.Controls.Add(Me.txt_SALETAX_LINE_56_A)
        Me.Controls.Add(Me.txt_SALETAX_LINE_56)
        Me.Controls.Add(Me.txt_SALETAX_LINE_90_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_68_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_67_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_66_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_65_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_64_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_59_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_58_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_57_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_62_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_56_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_55_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_54_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_53_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_52_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_51_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_50_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_2_C)
        Me.Controls.Add(Me.txt_SALETAX_LINE_1_C)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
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
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(0, 40)
        Me.Name = "WorkSheetSalesTax2"
        Me.Size = New System.Drawing.Size(1008, 339)
        CType(Me.UIGBLastPeriodSaleTax3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UIGBLastPeriodSaleTax3.ResumeLayout(False)
        Me.UIGBLastPeriodSaleTax3.PerformLayout()
        CType(Me.UIGBLastPeriodSaleTax4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UIGBLastPeriodSaleTax4.ResumeLayout(False)
        Me.UIGBLastPeriodSaleTax4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
