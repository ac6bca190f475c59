Partial Class ClientInformation
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim cmb_CLIENT_FILING_TYPE_Item1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cmb_CLIENT_FILING_TYPE_Item2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cmb_CLIENT_FILING_TYPE_Item3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cmb_CLIENT_FILING_TYPE_Item4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cmb_CLIENT_FILING_TYPE_Item5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cmb_CLIENT_FILING_TYPE_Item6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim gexLocation_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClientInformation))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.UiGBBackground = New Janus.Windows.EditControls.UIGroupBox
        Me.lblCounty2 = New System.Windows.Forms.Label
        Me.lblCounty = New System.Windows.Forms.Label
        Me.txt_CLIENT_SIGNER_NAME = New Janus.Windows.GridEX.EditControls.EditBox
        Me.msk_CLIENT_SIGNER_PHONE = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmbState2 = New Janus.Windows.EditControls.UIComboBox
        Me.cmbState1 = New Janus.Windows.EditControls.UIComboBox
        Me.cmb_CLIENT_FILING_TYPE = New Janus.Windows.EditControls.UIComboBox
        Me.cmdClose = New Janus.Windows.EditControls.UIButton
        Me.cmdSave = New Janus.Windows.EditControls.UIButton
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox
        Me.gexLocation = New Janus.Windows.GridEX.GridEX
        Me.cmdDelete = New Janus.Windows.EditControls.UIButton
        Me.cmdUpdate = New Janus.Windows.EditControls.UIButton
        Me.cmdAdd = New Janus.Windows.EditControls.UIButton
        Me.UIGBTaxCode = New Janus.Windows.EditControls.UIGroupBox
        Me.DistrictTaxAreaCode = New DistrictTaxAreaCode()
        Me.lbHelpTaxCode = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.msk_CLIENT_STARTED_DATE = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.msk_LOCATION_BIZ_CODE = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.msk_LOCATION_DISTRICT_CODE = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.msk_LOCATION_CITY_CODE = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UIGBTaxForm = New Janus.Windows.EditControls.UIGroupBox
        Me.lbHelpTaxForm = New System.Windows.Forms.Label
        Me.chkMultiDistricts = New Janus.Windows.EditControls.UICheckBox
        Me.chkFuelSeller = New Janus.Windows.EditControls.UICheckBox
        Me.chkSchT = New Janus.Windows.EditControls.UICheckBox
        Me.chk401ez = New Janus.Windows.EditControls.UICheckBox
        Me.chkSchB = New Janus.Windows.EditControls.UICheckBox
        Me.chkSchA = New Janus.Windows.EditControls.UICheckBox
        Me.UIGBAccountNumber = New Janus.Windows.EditControls.UIGroupBox
        Me.txt_CLIENT_ACC_501_TK_2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_CLIENT_ACC_501_TK_3 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.msk_CLIENT_ACC_501_TK_4 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_CLIENT_ACC_501_TK_1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.chk_acc501tk = New Janus.Windows.EditControls.UICheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txt_CLIENT_AN_2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_CLIENT_AN_3 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.msk_CLIENT_AN_4 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_CLIENT_AN_1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.msk_CLIENT_BA_ZIP_CODE = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.msk_LOCATION_ZIP_CODE = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txt_CLIENT_BATCH_TYPE_2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.lbHelpBatchType = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txt_CLIENT_BATCH_TYPE_1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.msk_CLIENT_FAX = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.msk_CLIENT_TELEPHONE = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_CLIENT_BA_CITY = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_CLIENT_BUSINESS_ADDRESS = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_LOCATION_CITY = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_LOCATION_ADDRESS = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_CLIENT_OWNER_NAME = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_CLIENT_BUSINESS_NAME = New Janus.Windows.GridEX.EditControls.EditBox
        Me.ErrorProviderCLIENT_AN_4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTipClientInformation = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.UiGBBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGBBackground.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.gexLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UIGBTaxCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UIGBTaxCode.SuspendLayout()
        CType(Me.UIGBTaxForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UIGBTaxForm.SuspendLayout()
        CType(Me.UIGBAccountNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UIGBAccountNumber.SuspendLayout()
        CType(Me.ErrorProviderCLIENT_AN_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AccessibleName = "Need"
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 60)
        Me.Panel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Cyan
        Me.Panel4.Location = New System.Drawing.Point(28, 47)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(310, 1)
        Me.Panel4.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Cyan
        Me.Panel3.Location = New System.Drawing.Point(19, 44)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(310, 1)
        Me.Panel3.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(329, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CLIENT INFORMATION"
        '
        'UiGBBackground
        '
        Me.UiGBBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGBBackground.Controls.Add(Me.lblCounty2)
        Me.UiGBBackground.Controls.Add(Me.lblCounty)
        Me.UiGBBackground.Controls.Add(Me.txt_CLIENT_SIGNER_NAME)
        Me.UiGBBackground.Controls.Add(Me.msk_CLIENT_SIGNER_PHONE)
        Me.UiGBBackground.Controls.Add(Me.Label13)
        Me.UiGBBackground.Controls.Add(Me.Label27)
        Me.UiGBBackground.Controls.Add(Me.cmbState2)
        Me.UiGBBackground.Controls.Add(Me.cmbState1)
        Me.UiGBBackground.Controls.Add(Me.cmb_CLIENT_FILING_TYPE)
        Me.UiGBBackground.Controls.Add(Me.cmdClose)
        Me.UiGBBackground.Controls.Add(Me.cmdSave)
        Me.UiGBBackground.Controls.Add(Me.UiGroupBox4)
        Me.UiGBBackground.Controls.Add(Me.UIGBTaxCode)
        Me.UiGBBackground.Controls.Add(Me.UIGBTaxForm)
        Me.UiGBBackground.Controls.Add(Me.UIGBAccountNumber)
        Me.UiGBBackground.Controls.Add(Me.msk_CLIENT_BA_ZIP_CODE)
        Me.UiGBBackground.Controls.Add(Me.msk_LOCATION_ZIP_CODE)
        Me.UiGBBackground.Controls.Add(Me.Label16)
        Me.UiGBBackground.Controls.Add(Me.Label17)
        Me.UiGBBackground.Controls.Add(Me.Label15)
        Me.UiGBBackground.Controls.Add(Me.Label14)
        Me.UiGBBackground.Controls.Add(Me.txt_CLIENT_BATCH_TYPE_2)
        Me.UiGBBackground.Controls.Add(Me.lbHelpBatchType)
        Me.UiGBBackground.Controls.Add(Me.Label12)
        Me.UiGBBackground.Controls.Add(Me.txt_CLIENT_BATCH_TYPE_1)
        Me.UiGBBackground.Controls.Add(Me.msk_CLIENT_FAX)
        Me.UiGBBackground.Controls.Add(Me.Label11)
        Me.UiGBBackground.Controls.Add(Me.msk_CLIENT_TELEPHONE)
        Me.UiGBBackground.Controls.Add(Me.Label10)
        Me.UiGBBackground.Controls.Add(Me.Label6)
        Me.UiGBBackground.Controls.Add(Me.Label7)
        Me.UiGBBackground.Controls.Add(Me.Label8)
        Me.UiGBBackground.Controls.Add(Me.txt_CLIENT_BA_CITY)
        Me.UiGBBackground.Controls.Add(Me.Label9)
        Me.UiGBBackground.Controls.Add(Me.txt_CLIENT_BUSINESS_ADDRESS)
        Me.UiGBBackground.Controls.Add(Me.Label4)
        Me.UiGBBackground.Controls.Add(Me.txt_LOCATION_CITY)
        Me.UiGBBackground.Controls.Add(Me.Label5)
        Me.UiGBBackground.Controls.Add(Me.txt_LOCATION_ADDRESS)
        Me.UiGBBackground.Controls.Add(Me.Label2)
        Me.UiGBBackground.Controls.Add(Me.txt_CLIENT_OWNER_NAME)
        Me.UiGBBackground.Controls.Add(Me.Label3)
        Me.UiGBBackground.Controls.Add(Me.txt_CLIENT_BUSINESS_NAME)
        Me.UiGBBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGBBackground.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGBBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGBBackground.Location = New System.Drawing.Point(0, 60)
        Me.UiGBBackground.Name = "UiGBBackground"
        Me.UiGBBackground.Size = New System.Drawing.Size(1016, 644)
        Me.UiGBBackground.TabIndex = 0
        Me.UiGBBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblCounty2
        '
        Me.lblCounty2.AutoSize = True
        Me.lblCounty2.BackColor = System.Drawing.Color.Transparent
        Me.lblCounty2.Location = New System.Drawing.Point(841, 150)
        Me.lblCounty2.Name = "lblCounty2"
        Me.lblCounty2.Size = New System.Drawing.Size(72, 13)
        Me.lblCounty2.TabIndex = 43
        Me.lblCounty2.Text = "County Name"
        '
        'lblCounty
        '
        Me.lblCounty.AutoSize = True
        Me.lblCounty.BackColor = System.Drawing.Color.Transparent
        Me.lblCounty.Location = New System.Drawing.Point(841, 98)
        Me.lblCounty.Name = "lblCounty"
        Me.lblCounty.Size = New System.Drawing.Size(72, 13)
        Me.lblCounty.TabIndex = 41
        Me.lblCounty.Text = "County Name"
        '
        'txt_CLIENT_SIGNER_NAME
        '
        Me.txt_CLIENT_SIGNER_NAME.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_SIGNER_NAME.Location = New System.Drawing.Point(335, 200)
        Me.txt_CLIENT_SIGNER_NAME.MaxLength = 50
        Me.txt_CLIENT_SIGNER_NAME.Name = "txt_CLIENT_SIGNER_NAME"
        Me.txt_CLIENT_SIGNER_NAME.Size = New System.Drawing.Size(315, 21)
        Me.txt_CLIENT_SIGNER_NAME.TabIndex = 12
        Me.txt_CLIENT_SIGNER_NAME.Tag = "CLIENT-SIGNER_NAME"
        Me.txt_CLIENT_SIGNER_NAME.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_CLIENT_SIGNER_NAME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_CLIENT_SIGNER_PHONE
        '
        Me.msk_CLIENT_SIGNER_PHONE.Location = New System.Drawing.Point(738, 201)
        Me.msk_CLIENT_SIGNER_PHONE.Mask = "!(###) 000-0000"
        Me.msk_CLIENT_SIGNER_PHONE.Name = "msk_CLIENT_SIGNER_PHONE"
        Me.msk_CLIENT_SIGNER_PHONE.Size = New System.Drawing.Size(100, 21)
        Me.msk_CLIENT_SIGNER_PHONE.TabIndex = 13
        Me.msk_CLIENT_SIGNER_PHONE.Tag = "CLIENT-SIGNER_PHONE"
        Me.msk_CLIENT_SIGNER_PHONE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(656, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Signer’s Phone:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(219, 205)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(111, 13)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "Signer’s Name && Title:"
        '
        'cmbState2
        '
        Me.cmbState2.Location = New System.Drawing.Point(660, 146)
        Me.cmbState2.Name = "cmbState2"
        Me.cmbState2.Size = New System.Drawing.Size(40, 21)
        Me.cmbState2.TabIndex = 8
        Me.cmbState2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbState1
        '
        Me.cmbState1.Location = New System.Drawing.Point(660, 93)
        Me.cmbState1.Name = "cmbState1"
        Me.cmbState1.Size = New System.Drawing.Size(40, 21)
        Me.cmbState1.TabIndex = 4
        Me.cmbState1.Tag = "LOCATION-STATE"
        Me.cmbState1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmb_CLIENT_FILING_TYPE
        '
        Me.cmb_CLIENT_FILING_TYPE.AccessibleName = "Need"
        Me.cmb_CLIENT_FILING_TYPE.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cmb_CLIENT_FILING_TYPE_Item1.FormatStyle.Alpha = 0
        cmb_CLIENT_FILING_TYPE_Item1.IsSeparator = False
        cmb_CLIENT_FILING_TYPE_Item1.Text = "Monthly"
        cmb_CLIENT_FILING_TYPE_Item1.Value = "Monthly"
        cmb_CLIENT_FILING_TYPE_Item2.FormatStyle.Alpha = 0
        cmb_CLIENT_FILING_TYPE_Item2.IsSeparator = False
        cmb_CLIENT_FILING_TYPE_Item2.Text = "Quarterly Without Prepayment"
        cmb_CLIENT_FILING_TYPE_Item2.Value = "Quarterly Without Prepayment"
        cmb_CLIENT_FILING_TYPE_Item3.FormatStyle.Alpha = 0
        cmb_CLIENT_FILING_TYPE_Item3.IsSeparator = False
        cmb_CLIENT_FILING_TYPE_Item3.Text = "Quarterly With Prepayment"
        cmb_CLIENT_FILING_TYPE_Item3.Value = "Quarterly With Prepayment"
        cmb_CLIENT_FILING_TYPE_Item4.FormatStyle.Alpha = 0
        cmb_CLIENT_FILING_TYPE_Item4.IsSeparator = False
        cmb_CLIENT_FILING_TYPE_Item4.Text = "Fiscal Year Ended June 30"
        cmb_CLIENT_FILING_TYPE_Item4.Value = "Fiscal Year Ended June 30"
        cmb_CLIENT_FILING_TYPE_Item5.FormatStyle.Alpha = 0
        cmb_CLIENT_FILING_TYPE_Item5.IsSeparator = False
        cmb_CLIENT_FILING_TYPE_Item5.Text = "Calendar Year"
        cmb_CLIENT_FILING_TYPE_Item5.Value = "Calendar Year"
        cmb_CLIENT_FILING_TYPE_Item6.FormatStyle.Alpha = 0
        cmb_CLIENT_FILING_TYPE_Item6.IsSeparator = False
        cmb_CLIENT_FILING_TYPE_Item6.Text = "Pending"
        cmb_CLIENT_FILING_TYPE_Item6.Value = "Pending"
        Me.cmb_CLIENT_FILING_TYPE.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cmb_CLIENT_FILING_TYPE_Item1, cmb_CLIENT_FILING_TYPE_Item2, cmb_CLIENT_FILING_TYPE_Item3, cmb_CLIENT_FILING_TYPE_Item4, cmb_CLIENT_FILING_TYPE_Item5, cmb_CLIENT_FILING_TYPE_Item6})
        Me.cmb_CLIENT_FILING_TYPE.Location = New System.Drawing.Point(335, 226)
        Me.cmb_CLIENT_FILING_TYPE.Name = "cmb_CLIENT_FILING_TYPE"
        Me.cmb_CLIENT_FILING_TYPE.Size = New System.Drawing.Size(299, 21)
        Me.cmb_CLIENT_FILING_TYPE.TabIndex = 14
        Me.cmb_CLIENT_FILING_TYPE.Tag = "CLIENT-FILING_TYPE"
        Me.cmb_CLIENT_FILING_TYPE.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(925, 388)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 21
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(846, 388)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 20
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox4.Controls.Add(Me.gexLocation)
        Me.UiGroupBox4.Controls.Add(Me.cmdDelete)
        Me.UiGroupBox4.Controls.Add(Me.cmdUpdate)
        Me.UiGroupBox4.Controls.Add(Me.cmdAdd)
        Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox4.Location = New System.Drawing.Point(9, 414)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(995, 224)
        Me.UiGroupBox4.TabIndex = 20
        Me.UiGroupBox4.Text = "Location"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'gexLocation
        '
        Me.gexLocation.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.gexLocation.BorderStyle = Janus.Windows.GridEX.BorderStyle.Sunken
        gexLocation_DesignTimeLayout.LayoutString = resources.GetString("gexLocation_DesignTimeLayout.LayoutString")
        Me.gexLocation.DesignTimeLayout = gexLocation_DesignTimeLayout
        Me.gexLocation.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.gexLocation.GroupByBoxVisible = False
        Me.gexLocation.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.gexLocation.Location = New System.Drawing.Point(11, 17)
        Me.gexLocation.Name = "gexLocation"
        Me.gexLocation.Size = New System.Drawing.Size(979, 172)
        Me.gexLocation.TabIndex = 21
        Me.gexLocation.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(174, 195)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(75, 23)
        Me.cmdDelete.TabIndex = 2
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(93, 195)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(75, 23)
        Me.cmdUpdate.TabIndex = 1
        Me.cmdUpdate.Text = "Update"
        Me.cmdUpdate.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdAdd
        '
        Me.cmdAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.Location = New System.Drawing.Point(11, 195)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(75, 23)
        Me.cmdAdd.TabIndex = 0
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UIGBTaxCode
        '
        Me.UIGBTaxCode.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UIGBTaxCode.Controls.Add(Me.DistrictTaxAreaCode)
        Me.UIGBTaxCode.Controls.Add(Me.lbHelpTaxCode)
        Me.UIGBTaxCode.Controls.Add(Me.Label26)
        Me.UIGBTaxCode.Controls.Add(Me.Label25)
        Me.UIGBTaxCode.Controls.Add(Me.Label24)
        Me.UIGBTaxCode.Controls.Add(Me.Label23)
        Me.UIGBTaxCode.Controls.Add(Me.Label22)
        Me.UIGBTaxCode.Controls.Add(Me.msk_CLIENT_STARTED_DATE)
        Me.UIGBTaxCode.Controls.Add(Me.msk_LOCATION_BIZ_CODE)
        Me.UIGBTaxCode.Controls.Add(Me.msk_LOCATION_DISTRICT_CODE)
        Me.UIGBTaxCode.Controls.Add(Me.msk_LOCATION_CITY_CODE)
        Me.UIGBTaxCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIGBTaxCode.Location = New System.Drawing.Point(356, 341)
        Me.UIGBTaxCode.Name = "UIGBTaxCode"
        Me.UIGBTaxCode.Size = New System.Drawing.Size(482, 70)
        Me.UIGBTaxCode.TabIndex = 19
        Me.UIGBTaxCode.Text = "Tax Code      "
        Me.UIGBTaxCode.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'DistrictTaxAreaCode
        '
        Me.DistrictTaxAreaCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistrictTaxAreaCode.Location = New System.Drawing.Point(71, 43)
        Me.DistrictTaxAreaCode.Name = "DistrictTaxAreaCode"
        Me.DistrictTaxAreaCode.Size = New System.Drawing.Size(181, 21)
        Me.DistrictTaxAreaCode.TabIndex = 1
        Me.DistrictTaxAreaCode.TabStop = False
        Me.DistrictTaxAreaCode.Tag = "LOCATION-LOCAL_CODE"
        '
        'lbHelpTaxCode
        '
        Me.lbHelpTaxCode.AutoSize = True
        Me.lbHelpTaxCode.BackColor = System.Drawing.Color.Transparent
        Me.lbHelpTaxCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHelpTaxCode.ForeColor = System.Drawing.Color.Red
        Me.lbHelpTaxCode.Location = New System.Drawing.Point(65, 0)
        Me.lbHelpTaxCode.Name = "lbHelpTaxCode"
        Me.lbHelpTaxCode.Size = New System.Drawing.Size(23, 13)
        Me.lbHelpTaxCode.TabIndex = 44
        Me.lbHelpTaxCode.Text = "(?)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label26.Location = New System.Drawing.Point(402, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 13)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "Started Date"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(325, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(76, 13)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "Business Code"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(258, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "District Code"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label23.Location = New System.Drawing.Point(68, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(193, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Quarterly District Tax Area Code "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "City Code"
        '
        'msk_CLIENT_STARTED_DATE
        '
        Me.msk_CLIENT_STARTED_DATE.AccessibleDescription = "Started Date"
        Me.msk_CLIENT_STARTED_DATE.AccessibleName = "Need7"
        Me.msk_CLIENT_STARTED_DATE.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.msk_CLIENT_STARTED_DATE.Location = New System.Drawing.Point(405, 43)
        Me.msk_CLIENT_STARTED_DATE.Mask = "##/##"
        Me.msk_CLIENT_STARTED_DATE.MaxLength = 5
        Me.msk_CLIENT_STARTED_DATE.Name = "msk_CLIENT_STARTED_DATE"
        Me.msk_CLIENT_STARTED_DATE.Size = New System.Drawing.Size(33, 21)
        Me.msk_CLIENT_STARTED_DATE.TabIndex = 4
        Me.msk_CLIENT_STARTED_DATE.Tag = "CLIENT-STARTED_DATE"
        Me.msk_CLIENT_STARTED_DATE.Text = "00/00"
        Me.msk_CLIENT_STARTED_DATE.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.msk_CLIENT_STARTED_DATE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_LOCATION_BIZ_CODE
        '
        Me.msk_LOCATION_BIZ_CODE.AccessibleDescription = "Business Code"
        Me.msk_LOCATION_BIZ_CODE.AccessibleName = "Need6"
        Me.msk_LOCATION_BIZ_CODE.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.msk_LOCATION_BIZ_CODE.Location = New System.Drawing.Point(328, 43)
        Me.msk_LOCATION_BIZ_CODE.MaxLength = 4
        Me.msk_LOCATION_BIZ_CODE.Name = "msk_LOCATION_BIZ_CODE"
        Me.msk_LOCATION_BIZ_CODE.Size = New System.Drawing.Size(33, 21)
        Me.msk_LOCATION_BIZ_CODE.TabIndex = 3
        Me.msk_LOCATION_BIZ_CODE.Tag = "LOCATION-BIZ_CODE"
        Me.msk_LOCATION_BIZ_CODE.Text = "0000"
        Me.msk_LOCATION_BIZ_CODE.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.msk_LOCATION_BIZ_CODE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_LOCATION_DISTRICT_CODE
        '
        Me.msk_LOCATION_DISTRICT_CODE.AccessibleDescription = "District Code"
        Me.msk_LOCATION_DISTRICT_CODE.AccessibleName = "Need5"
        Me.msk_LOCATION_DISTRICT_CODE.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.msk_LOCATION_DISTRICT_CODE.Location = New System.Drawing.Point(259, 43)
        Me.msk_LOCATION_DISTRICT_CODE.MaxLength = 4
        Me.msk_LOCATION_DISTRICT_CODE.Name = "msk_LOCATION_DISTRICT_CODE"
        Me.msk_LOCATION_DISTRICT_CODE.Size = New System.Drawing.Size(33, 21)
        Me.msk_LOCATION_DISTRICT_CODE.TabIndex = 2
        Me.msk_LOCATION_DISTRICT_CODE.TabStop = False
        Me.msk_LOCATION_DISTRICT_CODE.Tag = "LOCATION-DISTRICT_CODE"
        Me.msk_LOCATION_DISTRICT_CODE.Text = "0000"
        Me.msk_LOCATION_DISTRICT_CODE.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.msk_LOCATION_DISTRICT_CODE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_LOCATION_CITY_CODE
        '
        Me.msk_LOCATION_CITY_CODE.AccessibleDescription = "City Code"
        Me.msk_LOCATION_CITY_CODE.AccessibleName = "Need4"
        Me.msk_LOCATION_CITY_CODE.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.msk_LOCATION_CITY_CODE.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.msk_LOCATION_CITY_CODE.Location = New System.Drawing.Point(13, 43)
        Me.msk_LOCATION_CITY_CODE.MaxLength = 5
        Me.msk_LOCATION_CITY_CODE.Name = "msk_LOCATION_CITY_CODE"
        Me.msk_LOCATION_CITY_CODE.Size = New System.Drawing.Size(50, 21)
        Me.msk_LOCATION_CITY_CODE.TabIndex = 0
        Me.msk_LOCATION_CITY_CODE.Tag = "LOCATION-CITY_CODE"
        Me.msk_LOCATION_CITY_CODE.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.msk_LOCATION_CITY_CODE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UIGBTaxForm
        '
        Me.UIGBTaxForm.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UIGBTaxForm.Controls.Add(Me.lbHelpTaxForm)
        Me.UIGBTaxForm.Controls.Add(Me.chkMultiDistricts)
        Me.UIGBTaxForm.Controls.Add(Me.chkFuelSeller)
        Me.UIGBTaxForm.Controls.Add(Me.chkSchT)
        Me.UIGBTaxForm.Controls.Add(Me.chk401ez)
        Me.UIGBTaxForm.Controls.Add(Me.chkSchB)
        Me.UIGBTaxForm.Controls.Add(Me.chkSchA)
        Me.UIGBTaxForm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIGBTaxForm.Location = New System.Drawing.Point(356, 253)
        Me.UIGBTaxForm.Name = "UIGBTaxForm"
        Me.UIGBTaxForm.Size = New System.Drawing.Size(482, 80)
        Me.UIGBTaxForm.TabIndex = 18
        Me.UIGBTaxForm.Text = "Tax Form      "
        Me.UIGBTaxForm.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lbHelpTaxForm
        '
        Me.lbHelpTaxForm.AutoSize = True
        Me.lbHelpTaxForm.BackColor = System.Drawing.Color.Transparent
        Me.lbHelpTaxForm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHelpTaxForm.ForeColor = System.Drawing.Color.Red
        Me.lbHelpTaxForm.Location = New System.Drawing.Point(65, 0)
        Me.lbHelpTaxForm.Name = "lbHelpTaxForm"
        Me.lbHelpTaxForm.Size = New System.Drawing.Size(23, 13)
        Me.lbHelpTaxForm.TabIndex = 46
        Me.lbHelpTaxForm.Text = "(?)"
        '
        'chkMultiDistricts
        '
        Me.chkMultiDistricts.BackColor = System.Drawing.Color.Transparent
        Me.chkMultiDistricts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.chkMultiDistricts.Location = New System.Drawing.Point(266, 47)
        Me.chkMultiDistricts.Name = "chkMultiDistricts"
        Me.chkMultiDistricts.Size = New System.Drawing.Size(143, 23)
        Me.chkMultiDistricts.TabIndex = 5
        Me.chkMultiDistricts.Text = "Sch.A - Multi District Sales"
        Me.chkMultiDistricts.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkFuelSeller
        '
        Me.chkFuelSeller.BackColor = System.Drawing.Color.Transparent
        Me.chkFuelSeller.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.chkFuelSeller.Location = New System.Drawing.Point(266, 20)
        Me.chkFuelSeller.Name = "chkFuelSeller"
        Me.chkFuelSeller.Size = New System.Drawing.Size(114, 23)
        Me.chkFuelSeller.TabIndex = 2
        Me.chkFuelSeller.Text = "401-GS  Fuel Seller"
        Me.chkFuelSeller.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkSchT
        '
        Me.chkSchT.BackColor = System.Drawing.Color.Transparent
        Me.chkSchT.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.chkSchT.Location = New System.Drawing.Point(185, 47)
        Me.chkSchT.Name = "chkSchT"
        Me.chkSchT.Size = New System.Drawing.Size(59, 23)
        Me.chkSchT.TabIndex = 4
        Me.chkSchT.Text = "Sch. T"
        Me.chkSchT.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chk401ez
        '
        Me.chk401ez.BackColor = System.Drawing.Color.Transparent
        Me.chk401ez.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.chk401ez.Location = New System.Drawing.Point(185, 20)
        Me.chk401ez.Name = "chk401ez"
        Me.chk401ez.Size = New System.Drawing.Size(59, 23)
        Me.chk401ez.TabIndex = 1
        Me.chk401ez.Text = "401-EZ"
        Me.chk401ez.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkSchB
        '
        Me.chkSchB.BackColor = System.Drawing.Color.Transparent
        Me.chkSchB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.chkSchB.Location = New System.Drawing.Point(95, 49)
        Me.chkSchB.Name = "chkSchB"
        Me.chkSchB.Size = New System.Drawing.Size(59, 23)
        Me.chkSchB.TabIndex = 3
        Me.chkSchB.Text = "Sch. B"
        Me.chkSchB.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkSchA
        '
        Me.chkSchA.BackColor = System.Drawing.Color.Transparent
        Me.chkSchA.Checked = True
        Me.chkSchA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSchA.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.chkSchA.Location = New System.Drawing.Point(95, 20)
        Me.chkSchA.Name = "chkSchA"
        Me.chkSchA.Size = New System.Drawing.Size(59, 23)
        Me.chkSchA.TabIndex = 0
        Me.chkSchA.Text = "401-A"
        Me.chkSchA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UIGBAccountNumber
        '
        Me.UIGBAccountNumber.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UIGBAccountNumber.Controls.Add(Me.txt_CLIENT_ACC_501_TK_2)
        Me.UIGBAccountNumber.Controls.Add(Me.txt_CLIENT_ACC_501_TK_3)
        Me.UIGBAccountNumber.Controls.Add(Me.msk_CLIENT_ACC_501_TK_4)
        Me.UIGBAccountNumber.Controls.Add(Me.txt_CLIENT_ACC_501_TK_1)
        Me.UIGBAccountNumber.Controls.Add(Me.chk_acc501tk)
        Me.UIGBAccountNumber.Controls.Add(Me.Panel2)
        Me.UIGBAccountNumber.Controls.Add(Me.Label21)
        Me.UIGBAccountNumber.Controls.Add(Me.Label20)
        Me.UIGBAccountNumber.Controls.Add(Me.Label19)
        Me.UIGBAccountNumber.Controls.Add(Me.Label18)
        Me.UIGBAccountNumber.Controls.Add(Me.txt_CLIENT_AN_2)
        Me.UIGBAccountNumber.Controls.Add(Me.txt_CLIENT_AN_3)
        Me.UIGBAccountNumber.Controls.Add(Me.msk_CLIENT_AN_4)
        Me.UIGBAccountNumber.Controls.Add(Me.txt_CLIENT_AN_1)
        Me.UIGBAccountNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UIGBAccountNumber.Location = New System.Drawing.Point(9, 253)
        Me.UIGBAccountNumber.Name = "UIGBAccountNumber"
        Me.UIGBAccountNumber.Size = New System.Drawing.Size(341, 159)
        Me.UIGBAccountNumber.TabIndex = 17
        Me.UIGBAccountNumber.Text = "Account Number"
        Me.UIGBAccountNumber.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txt_CLIENT_ACC_501_TK_2
        '
        Me.txt_CLIENT_ACC_501_TK_2.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_ACC_501_TK_2.Enabled = False
        Me.txt_CLIENT_ACC_501_TK_2.Location = New System.Drawing.Point(148, 107)
        Me.txt_CLIENT_ACC_501_TK_2.MaxLength = 1
        Me.txt_CLIENT_ACC_501_TK_2.Name = "txt_CLIENT_ACC_501_TK_2"
        Me.txt_CLIENT_ACC_501_TK_2.Size = New System.Drawing.Size(25, 21)
        Me.txt_CLIENT_ACC_501_TK_2.TabIndex = 6
        Me.txt_CLIENT_ACC_501_TK_2.Tag = "CLIENT-ACC_501_TK_2"
        Me.txt_CLIENT_ACC_501_TK_2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txt_CLIENT_ACC_501_TK_2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_CLIENT_ACC_501_TK_3
        '
        Me.txt_CLIENT_ACC_501_TK_3.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_ACC_501_TK_3.Enabled = False
        Me.txt_CLIENT_ACC_501_TK_3.Location = New System.Drawing.Point(179, 107)
        Me.txt_CLIENT_ACC_501_TK_3.MaxLength = 3
        Me.txt_CLIENT_ACC_501_TK_3.Name = "txt_CLIENT_ACC_501_TK_3"
        Me.txt_CLIENT_ACC_501_TK_3.Size = New System.Drawing.Size(40, 21)
        Me.txt_CLIENT_ACC_501_TK_3.TabIndex = 7
        Me.txt_CLIENT_ACC_501_TK_3.Tag = "CLIENT-ACC_501_TK_3"
        Me.txt_CLIENT_ACC_501_TK_3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txt_CLIENT_ACC_501_TK_3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_CLIENT_ACC_501_TK_4
        '
        Me.msk_CLIENT_ACC_501_TK_4.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.msk_CLIENT_ACC_501_TK_4.Enabled = False
        Me.msk_CLIENT_ACC_501_TK_4.Location = New System.Drawing.Point(225, 107)
        Me.msk_CLIENT_ACC_501_TK_4.MaxLength = 10
        Me.msk_CLIENT_ACC_501_TK_4.Name = "msk_CLIENT_ACC_501_TK_4"
        Me.msk_CLIENT_ACC_501_TK_4.Size = New System.Drawing.Size(100, 21)
        Me.msk_CLIENT_ACC_501_TK_4.TabIndex = 8
        Me.msk_CLIENT_ACC_501_TK_4.Tag = "CLIENT-ACC_501_TK_4"
        Me.msk_CLIENT_ACC_501_TK_4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.msk_CLIENT_ACC_501_TK_4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_CLIENT_ACC_501_TK_1
        '
        Me.txt_CLIENT_ACC_501_TK_1.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_ACC_501_TK_1.Enabled = False
        Me.txt_CLIENT_ACC_501_TK_1.Location = New System.Drawing.Point(112, 107)
        Me.txt_CLIENT_ACC_501_TK_1.MaxLength = 2
        Me.txt_CLIENT_ACC_501_TK_1.Name = "txt_CLIENT_ACC_501_TK_1"
        Me.txt_CLIENT_ACC_501_TK_1.Size = New System.Drawing.Size(30, 21)
        Me.txt_CLIENT_ACC_501_TK_1.TabIndex = 5
        Me.txt_CLIENT_ACC_501_TK_1.Tag = "CLIENT-ACC_501_TK_1"
        Me.txt_CLIENT_ACC_501_TK_1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txt_CLIENT_ACC_501_TK_1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'chk_acc501tk
        '
        Me.chk_acc501tk.BackColor = System.Drawing.Color.Transparent
        Me.chk_acc501tk.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.chk_acc501tk.Location = New System.Drawing.Point(11, 107)
        Me.chk_acc501tk.Name = "chk_acc501tk"
        Me.chk_acc501tk.ShowFocusRectangle = False
        Me.chk_acc501tk.Size = New System.Drawing.Size(104, 23)
        Me.chk_acc501tk.TabIndex = 4
        Me.chk_acc501tk.Text = "Account 501-TK"
        Me.chk_acc501tk.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel2.Location = New System.Drawing.Point(11, 79)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 1)
        Me.Panel2.TabIndex = 40
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label21.Location = New System.Drawing.Point(185, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 13)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "###-######"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label20.Location = New System.Drawing.Point(137, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 13)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "XXX"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label19.Location = New System.Drawing.Point(105, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "X"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label18.Location = New System.Drawing.Point(70, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "SX"
        '
        'txt_CLIENT_AN_2
        '
        Me.txt_CLIENT_AN_2.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_AN_2.Location = New System.Drawing.Point(101, 35)
        Me.txt_CLIENT_AN_2.MaxLength = 1
        Me.txt_CLIENT_AN_2.Name = "txt_CLIENT_AN_2"
        Me.txt_CLIENT_AN_2.Size = New System.Drawing.Size(25, 21)
        Me.txt_CLIENT_AN_2.TabIndex = 1
        Me.txt_CLIENT_AN_2.Tag = "CLIENT-AN_2"
        Me.txt_CLIENT_AN_2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txt_CLIENT_AN_2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_CLIENT_AN_3
        '
        Me.txt_CLIENT_AN_3.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_AN_3.Location = New System.Drawing.Point(132, 35)
        Me.txt_CLIENT_AN_3.MaxLength = 3
        Me.txt_CLIENT_AN_3.Name = "txt_CLIENT_AN_3"
        Me.txt_CLIENT_AN_3.Size = New System.Drawing.Size(40, 21)
        Me.txt_CLIENT_AN_3.TabIndex = 2
        Me.txt_CLIENT_AN_3.Tag = "CLIENT-AN_3"
        Me.txt_CLIENT_AN_3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txt_CLIENT_AN_3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_CLIENT_AN_4
        '
        Me.msk_CLIENT_AN_4.AccessibleDescription = "Account Number"
        Me.msk_CLIENT_AN_4.AccessibleName = "Need3"
        Me.msk_CLIENT_AN_4.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.msk_CLIENT_AN_4.Location = New System.Drawing.Point(178, 35)
        Me.msk_CLIENT_AN_4.MaxLength = 10
        Me.msk_CLIENT_AN_4.Name = "msk_CLIENT_AN_4"
        Me.msk_CLIENT_AN_4.Size = New System.Drawing.Size(100, 21)
        Me.msk_CLIENT_AN_4.TabIndex = 3
        Me.msk_CLIENT_AN_4.Tag = "CLIENT-AN_4"
        Me.msk_CLIENT_AN_4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.msk_CLIENT_AN_4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_CLIENT_AN_1
        '
        Me.txt_CLIENT_AN_1.AccessibleDescription = "Account Number"
        Me.txt_CLIENT_AN_1.AccessibleName = "Need2"
        Me.txt_CLIENT_AN_1.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_AN_1.Location = New System.Drawing.Point(65, 35)
        Me.txt_CLIENT_AN_1.MaxLength = 2
        Me.txt_CLIENT_AN_1.Name = "txt_CLIENT_AN_1"
        Me.txt_CLIENT_AN_1.Size = New System.Drawing.Size(30, 21)
        Me.txt_CLIENT_AN_1.TabIndex = 0
        Me.txt_CLIENT_AN_1.Tag = "CLIENT-AN_1"
        Me.txt_CLIENT_AN_1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txt_CLIENT_AN_1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_CLIENT_BA_ZIP_CODE
        '
        Me.msk_CLIENT_BA_ZIP_CODE.Location = New System.Drawing.Point(758, 146)
        Me.msk_CLIENT_BA_ZIP_CODE.MaxLength = 10
        Me.msk_CLIENT_BA_ZIP_CODE.Name = "msk_CLIENT_BA_ZIP_CODE"
        Me.msk_CLIENT_BA_ZIP_CODE.Size = New System.Drawing.Size(80, 21)
        Me.msk_CLIENT_BA_ZIP_CODE.TabIndex = 9
        Me.msk_CLIENT_BA_ZIP_CODE.Tag = "CLIENT-BA_ZIP_CODE"
        Me.msk_CLIENT_BA_ZIP_CODE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_LOCATION_ZIP_CODE
        '
        Me.msk_LOCATION_ZIP_CODE.IncludeLiterals = False
        Me.msk_LOCATION_ZIP_CODE.Location = New System.Drawing.Point(758, 93)
        Me.msk_LOCATION_ZIP_CODE.MaxLength = 10
        Me.msk_LOCATION_ZIP_CODE.Name = "msk_LOCATION_ZIP_CODE"
        Me.msk_LOCATION_ZIP_CODE.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.msk_LOCATION_ZIP_CODE.Size = New System.Drawing.Size(80, 21)
        Me.msk_LOCATION_ZIP_CODE.TabIndex = 5
        Me.msk_LOCATION_ZIP_CODE.Tag = "LOCATION-ZIP_CODE"
        Me.msk_LOCATION_ZIP_CODE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(706, 150)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Zip code:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(623, 151)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "State:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(706, 97)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Zip code:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(623, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "State:"
        '
        'txt_CLIENT_BATCH_TYPE_2
        '
        Me.txt_CLIENT_BATCH_TYPE_2.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_BATCH_TYPE_2.Location = New System.Drawing.Point(788, 226)
        Me.txt_CLIENT_BATCH_TYPE_2.MaxLength = 10
        Me.txt_CLIENT_BATCH_TYPE_2.Name = "txt_CLIENT_BATCH_TYPE_2"
        Me.txt_CLIENT_BATCH_TYPE_2.Size = New System.Drawing.Size(50, 21)
        Me.txt_CLIENT_BATCH_TYPE_2.TabIndex = 16
        Me.txt_CLIENT_BATCH_TYPE_2.Tag = "CLIENT-BATCH_TYPE_2"
        Me.txt_CLIENT_BATCH_TYPE_2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_CLIENT_BATCH_TYPE_2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'lbHelpBatchType
        '
        Me.lbHelpBatchType.AutoSize = True
        Me.lbHelpBatchType.BackColor = System.Drawing.Color.Transparent
        Me.lbHelpBatchType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHelpBatchType.ForeColor = System.Drawing.Color.Red
        Me.lbHelpBatchType.Location = New System.Drawing.Point(637, 231)
        Me.lbHelpBatchType.Name = "lbHelpBatchType"
        Me.lbHelpBatchType.Size = New System.Drawing.Size(23, 13)
        Me.lbHelpBatchType.TabIndex = 18
        Me.lbHelpBatchType.Text = "(?)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(658, 231)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Batch Type:"
        '
        'txt_CLIENT_BATCH_TYPE_1
        '
        Me.txt_CLIENT_BATCH_TYPE_1.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_BATCH_TYPE_1.Location = New System.Drawing.Point(732, 226)
        Me.txt_CLIENT_BATCH_TYPE_1.MaxLength = 10
        Me.txt_CLIENT_BATCH_TYPE_1.Name = "txt_CLIENT_BATCH_TYPE_1"
        Me.txt_CLIENT_BATCH_TYPE_1.Size = New System.Drawing.Size(50, 21)
        Me.txt_CLIENT_BATCH_TYPE_1.TabIndex = 15
        Me.txt_CLIENT_BATCH_TYPE_1.Tag = "CLIENT-BATCH_TYPE_1"
        Me.txt_CLIENT_BATCH_TYPE_1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_CLIENT_BATCH_TYPE_1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'msk_CLIENT_FAX
        '
        Me.msk_CLIENT_FAX.Location = New System.Drawing.Point(485, 173)
        Me.msk_CLIENT_FAX.Mask = "!(###) 000-0000"
        Me.msk_CLIENT_FAX.Name = "msk_CLIENT_FAX"
        Me.msk_CLIENT_FAX.Size = New System.Drawing.Size(100, 21)
        Me.msk_CLIENT_FAX.TabIndex = 11
        Me.msk_CLIENT_FAX.Tag = "CLIENT-FAX"
        Me.msk_CLIENT_FAX.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(450, 177)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Fax:"
        '
        'msk_CLIENT_TELEPHONE
        '
        Me.msk_CLIENT_TELEPHONE.Location = New System.Drawing.Point(335, 173)
        Me.msk_CLIENT_TELEPHONE.Mask = "!(###) 000-0000"
        Me.msk_CLIENT_TELEPHONE.Name = "msk_CLIENT_TELEPHONE"
        Me.msk_CLIENT_TELEPHONE.Size = New System.Drawing.Size(100, 21)
        Me.msk_CLIENT_TELEPHONE.TabIndex = 10
        Me.msk_CLIENT_TELEPHONE.Tag = "CLIENT-TELEPHONE"
        Me.msk_CLIENT_TELEPHONE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(261, 137)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "(If different)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(259, 231)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Filing Type:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(268, 178)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Telephone:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(299, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "City:"
        '
        'txt_CLIENT_BA_CITY
        '
        Me.txt_CLIENT_BA_CITY.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_BA_CITY.Location = New System.Drawing.Point(335, 146)
        Me.txt_CLIENT_BA_CITY.MaxLength = 50
        Me.txt_CLIENT_BA_CITY.Name = "txt_CLIENT_BA_CITY"
        Me.txt_CLIENT_BA_CITY.Size = New System.Drawing.Size(282, 21)
        Me.txt_CLIENT_BA_CITY.TabIndex = 7
        Me.txt_CLIENT_BA_CITY.Tag = "CLIENT-BA_CITY"
        Me.txt_CLIENT_BA_CITY.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_CLIENT_BA_CITY.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(246, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Street Address:"
        '
        'txt_CLIENT_BUSINESS_ADDRESS
        '
        Me.txt_CLIENT_BUSINESS_ADDRESS.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_BUSINESS_ADDRESS.Location = New System.Drawing.Point(335, 119)
        Me.txt_CLIENT_BUSINESS_ADDRESS.MaxLength = 255
        Me.txt_CLIENT_BUSINESS_ADDRESS.Name = "txt_CLIENT_BUSINESS_ADDRESS"
        Me.txt_CLIENT_BUSINESS_ADDRESS.Size = New System.Drawing.Size(503, 21)
        Me.txt_CLIENT_BUSINESS_ADDRESS.TabIndex = 6
        Me.txt_CLIENT_BUSINESS_ADDRESS.Tag = "CLIENT-BUSINESS_ADDRESS"
        Me.txt_CLIENT_BUSINESS_ADDRESS.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_CLIENT_BUSINESS_ADDRESS.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(299, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "City:"
        '
        'txt_LOCATION_CITY
        '
        Me.txt_LOCATION_CITY.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_LOCATION_CITY.Location = New System.Drawing.Point(335, 92)
        Me.txt_LOCATION_CITY.MaxLength = 50
        Me.txt_LOCATION_CITY.Name = "txt_LOCATION_CITY"
        Me.txt_LOCATION_CITY.Size = New System.Drawing.Size(282, 21)
        Me.txt_LOCATION_CITY.TabIndex = 3
        Me.txt_LOCATION_CITY.Tag = "LOCATION-CITY"
        Me.txt_LOCATION_CITY.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_LOCATION_CITY.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(244, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Mailing Address:"
        '
        'txt_LOCATION_ADDRESS
        '
        Me.txt_LOCATION_ADDRESS.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_LOCATION_ADDRESS.Location = New System.Drawing.Point(335, 65)
        Me.txt_LOCATION_ADDRESS.MaxLength = 50
        Me.txt_LOCATION_ADDRESS.Name = "txt_LOCATION_ADDRESS"
        Me.txt_LOCATION_ADDRESS.Size = New System.Drawing.Size(503, 21)
        Me.txt_LOCATION_ADDRESS.TabIndex = 2
        Me.txt_LOCATION_ADDRESS.Tag = "LOCATION-ADDRESS"
        Me.txt_LOCATION_ADDRESS.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_LOCATION_ADDRESS.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(78, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(251, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Name of Owner, Corporation, LLC, Partnership, ..."
        '
        'txt_CLIENT_OWNER_NAME
        '
        Me.txt_CLIENT_OWNER_NAME.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_OWNER_NAME.Location = New System.Drawing.Point(335, 38)
        Me.txt_CLIENT_OWNER_NAME.MaxLength = 255
        Me.txt_CLIENT_OWNER_NAME.Name = "txt_CLIENT_OWNER_NAME"
        Me.txt_CLIENT_OWNER_NAME.Size = New System.Drawing.Size(503, 21)
        Me.txt_CLIENT_OWNER_NAME.TabIndex = 1
        Me.txt_CLIENT_OWNER_NAME.Tag = "CLIENT-OWNER_NAME"
        Me.txt_CLIENT_OWNER_NAME.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_CLIENT_OWNER_NAME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(57, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(272, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Company Name or Business Trade Name (DBA):"
        '
        'txt_CLIENT_BUSINESS_NAME
        '
        Me.txt_CLIENT_BUSINESS_NAME.AccessibleDescription = "Company Name or Business Trade Name (DBA)"
        Me.txt_CLIENT_BUSINESS_NAME.AccessibleName = "Need1"
        Me.txt_CLIENT_BUSINESS_NAME.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.txt_CLIENT_BUSINESS_NAME.Location = New System.Drawing.Point(335, 11)
        Me.txt_CLIENT_BUSINESS_NAME.MaxLength = 255
        Me.txt_CLIENT_BUSINESS_NAME.Name = "txt_CLIENT_BUSINESS_NAME"
        Me.txt_CLIENT_BUSINESS_NAME.Size = New System.Drawing.Size(503, 21)
        Me.txt_CLIENT_BUSINESS_NAME.TabIndex = 0
        Me.txt_CLIENT_BUSINESS_NAME.Tag = "CLIENT-BUSINESS_NAME"
        Me.txt_CLIENT_BUSINESS_NAME.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_CLIENT_BUSINESS_NAME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'ErrorProviderCLIENT_AN_4
        '
        Me.ErrorProviderCLIENT_AN_4.ContainerControl = Me
        '
        'ClientInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 704)
        Me.Controls.Add(Me.UiGBBackground)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 738)
        Me.MinimumSize = New System.Drawing.Size(1024, 738)
        Me.Name = "ClientInformation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Information"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UiGBBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGBBackground.ResumeLayout(False)
        Me.UiGBBackground.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        CType(Me.gexLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UIGBTaxCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UIGBTaxCode.ResumeLayout(False)
        Me.UIGBTaxCode.PerformLayout()
        CType(Me.UIGBTaxForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UIGBTaxForm.ResumeLayout(False)
        Me.UIGBTaxForm.PerformLayout()
        CType(Me.UIGBAccountNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UIGBAccountNumber.ResumeLayout(False)
        Me.UIGBAccountNumber.PerformLayout()
        CType(Me.ErrorProviderCLIENT_AN_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
