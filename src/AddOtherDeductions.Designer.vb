<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOtherDeductions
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
        Me.grdDeductions = New System.Windows.Forms.DataGridView
        Me.colDescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblTotal = New System.Windows.Forms.Label
        Me.cmdOK = New Janus.Windows.EditControls.UIButton
        Me.cmdCancel = New Janus.Windows.EditControls.UIButton
        CType(Me.grdDeductions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdDeductions
        '
        Me.grdDeductions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDescription, Me.colAmount})
        Me.grdDeductions.Location = New System.Drawing.Point(8, 8)
        Me.grdDeductions.Name = "grdDeductions"
        Me.grdDeductions.Size = New System.Drawing.Size(420, 200)
        Me.grdDeductions.TabIndex = 0
        '
        'colDescription
        '
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Width = 260
        '
        'colAmount
        '
        Me.colAmount.HeaderText = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.ValueType = GetType(Decimal)
        Me.colAmount.Width = 110
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(8, 218)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(250, 17)
        Me.lblTotal.Text = "Total: 0"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(272, 213)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(353, 213)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Cancel"
        '
        'AddOtherDeductions
        '
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(436, 244)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.grdDeductions, Me.lblTotal, Me.cmdOK, Me.cmdCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddOtherDeductions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add other Deductions"
        CType(Me.grdDeductions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grdDeductions As System.Windows.Forms.DataGridView
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents cmdOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdCancel As Janus.Windows.EditControls.UIButton
End Class
