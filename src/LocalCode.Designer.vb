<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LocalCode
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblQuarter1 = New System.Windows.Forms.Label
        Me.lblQuarter2 = New System.Windows.Forms.Label
        Me.lblQuarter3 = New System.Windows.Forms.Label
        Me.lblQuarter4 = New System.Windows.Forms.Label
        Me.cmbQuarter1 = New Janus.Windows.EditControls.UIComboBox
        Me.cmbQuarter2 = New Janus.Windows.EditControls.UIComboBox
        Me.cmbQuarter3 = New Janus.Windows.EditControls.UIComboBox
        Me.cmbQuarter4 = New Janus.Windows.EditControls.UIComboBox
        Me.cmdOK = New Janus.Windows.EditControls.UIButton
        Me.cmdCancel = New Janus.Windows.EditControls.UIButton
        Me.SuspendLayout()
        '
        'labels and combos of the four quarters
        '
        Me.lblQuarter1.Location = New System.Drawing.Point(8, 11)
        Me.lblQuarter1.Size = New System.Drawing.Size(70, 17)
        Me.lblQuarter1.Text = "Quarter 1:"
        Me.lblQuarter2.Location = New System.Drawing.Point(8, 38)
        Me.lblQuarter2.Size = New System.Drawing.Size(70, 17)
        Me.lblQuarter2.Text = "Quarter 2:"
        Me.lblQuarter3.Location = New System.Drawing.Point(8, 65)
        Me.lblQuarter3.Size = New System.Drawing.Size(70, 17)
        Me.lblQuarter3.Text = "Quarter 3:"
        Me.lblQuarter4.Location = New System.Drawing.Point(8, 92)
        Me.lblQuarter4.Size = New System.Drawing.Size(70, 17)
        Me.lblQuarter4.Text = "Quarter 4:"
        Me.cmbQuarter1.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbQuarter1.Location = New System.Drawing.Point(80, 8)
        Me.cmbQuarter1.Name = "cmbQuarter1"
        Me.cmbQuarter1.Size = New System.Drawing.Size(260, 21)
        Me.cmbQuarter1.TabIndex = 0
        Me.cmbQuarter2.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbQuarter2.Location = New System.Drawing.Point(80, 35)
        Me.cmbQuarter2.Name = "cmbQuarter2"
        Me.cmbQuarter2.Size = New System.Drawing.Size(260, 21)
        Me.cmbQuarter2.TabIndex = 1
        Me.cmbQuarter3.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbQuarter3.Location = New System.Drawing.Point(80, 62)
        Me.cmbQuarter3.Name = "cmbQuarter3"
        Me.cmbQuarter3.Size = New System.Drawing.Size(260, 21)
        Me.cmbQuarter3.TabIndex = 2
        Me.cmbQuarter4.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbQuarter4.Location = New System.Drawing.Point(80, 89)
        Me.cmbQuarter4.Name = "cmbQuarter4"
        Me.cmbQuarter4.Size = New System.Drawing.Size(260, 21)
        Me.cmbQuarter4.TabIndex = 3
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(184, 118)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(265, 118)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Cancel"
        '
        'LocalCode
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(350, 150)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblQuarter1, Me.cmbQuarter1, Me.lblQuarter2, Me.cmbQuarter2, Me.lblQuarter3, Me.cmbQuarter3, Me.lblQuarter4, Me.cmbQuarter4, Me.cmdOK, Me.cmdCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "LocalCode"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "District Tax Area Code"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblQuarter1 As System.Windows.Forms.Label
    Friend WithEvents lblQuarter2 As System.Windows.Forms.Label
    Friend WithEvents lblQuarter3 As System.Windows.Forms.Label
    Friend WithEvents lblQuarter4 As System.Windows.Forms.Label
    Friend WithEvents cmbQuarter1 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmbQuarter2 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmbQuarter3 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmbQuarter4 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmdOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdCancel As Janus.Windows.EditControls.UIButton
End Class
