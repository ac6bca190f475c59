<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImport
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmImport))
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.lblImport = New System.Windows.Forms.Label
        Me.lblPecent = New System.Windows.Forms.Label
        Me.ProgressBar = New Janus.Windows.EditControls.UIProgressBar
        Me.cmdClose = New Janus.Windows.EditControls.UIButton
        Me.cmdImport = New Janus.Windows.EditControls.UIButton
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.cmdBrowse = New Janus.Windows.EditControls.UIButton
        Me.txtPath = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel3D
        Me.UiGroupBox1.Controls.Add(Me.lblImport)
        Me.UiGroupBox1.Controls.Add(Me.lblPecent)
        Me.UiGroupBox1.Controls.Add(Me.ProgressBar)
        Me.UiGroupBox1.Controls.Add(Me.cmdClose)
        Me.UiGroupBox1.Controls.Add(Me.cmdImport)
        Me.UiGroupBox1.Controls.Add(Me.UiGroupBox2)
        Me.UiGroupBox1.Controls.Add(Me.PictureBox1)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(480, 134)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblImport
        '
        Me.lblImport.AutoSize = True
        Me.lblImport.BackColor = System.Drawing.Color.Transparent
        Me.lblImport.Location = New System.Drawing.Point(132, 70)
        Me.lblImport.Name = "lblImport"
        Me.lblImport.Size = New System.Drawing.Size(62, 13)
        Me.lblImport.TabIndex = 40
        Me.lblImport.Text = "Importing ..."
        Me.lblImport.Visible = False
        '
        'lblPecent
        '
        Me.lblPecent.AutoSize = True
        Me.lblPecent.BackColor = System.Drawing.Color.Transparent
        Me.lblPecent.Location = New System.Drawing.Point(135, 107)
        Me.lblPecent.Name = "lblPecent"
        Me.lblPecent.Size = New System.Drawing.Size(13, 13)
        Me.lblPecent.TabIndex = 39
        Me.lblPecent.Text = "0"
        Me.lblPecent.Visible = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(135, 87)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(342, 16)
        Me.ProgressBar.TabIndex = 38
        Me.ProgressBar.Visible = False
        Me.ProgressBar.VisualStyle = Janus.Windows.UI.VisualStyle.Blue
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdClose.Icon = CType(resources.GetObject("cmdClose.Icon"), System.Drawing.Icon)
        Me.cmdClose.Location = New System.Drawing.Point(307, 107)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(68, 23)
        Me.cmdClose.TabIndex = 37
        Me.cmdClose.Text = "Close"
        Me.cmdClose.VisualStyle = Janus.Windows.UI.VisualStyle.Blue
        '
        'cmdImport
        '
        Me.cmdImport.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdImport.Icon = CType(resources.GetObject("cmdImport.Icon"), System.Drawing.Icon)
        Me.cmdImport.Location = New System.Drawing.Point(233, 107)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(68, 23)
        Me.cmdImport.TabIndex = 36
        Me.cmdImport.Text = "Import"
        Me.cmdImport.VisualStyle = Janus.Windows.UI.VisualStyle.Blue
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.cmdBrowse)
        Me.UiGroupBox2.Controls.Add(Me.txtPath)
        Me.UiGroupBox2.Controls.Add(Me.Label1)
        Me.UiGroupBox2.Location = New System.Drawing.Point(135, 3)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(342, 64)
        Me.UiGroupBox2.TabIndex = 1
        Me.UiGroupBox2.Text = "Select database of last program"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Appearance = Janus.Windows.UI.Appearance.FlatBorderless
        Me.cmdBrowse.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.ImageAndText
        Me.cmdBrowse.FlatBorderColor = System.Drawing.SystemColors.ControlDark
        Me.cmdBrowse.Icon = CType(resources.GetObject("cmdBrowse.Icon"), System.Drawing.Icon)
        Me.cmdBrowse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdBrowse.Location = New System.Drawing.Point(299, 25)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(37, 20)
        Me.cmdBrowse.TabIndex = 4
        Me.cmdBrowse.VisualStyle = Janus.Windows.UI.VisualStyle.Blue
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(41, 25)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(251, 20)
        Me.txtPath.TabIndex = 1
        Me.txtPath.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Path : "
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.import
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 127)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "MitaLia2008.mdb"
        Me.OpenFileDialog.Filter = "Database file (*.mdb)|*.mdb"
        '
        'FrmImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 134)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Database MitaLia"
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtPath As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdBrowse As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdImport As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdClose As Janus.Windows.EditControls.UIButton
    Friend WithEvents lblPecent As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As Janus.Windows.EditControls.UIProgressBar
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblImport As System.Windows.Forms.Label
#End Region
End Class
