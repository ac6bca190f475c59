<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DistrictTaxAreaCode
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim cbDistrictTaxAreaCode_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DistrictTaxAreaCode))
        Me.cbDistrictTaxAreaCode = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        CType(Me.cbDistrictTaxAreaCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbDistrictTaxAreaCode
        '
        cbDistrictTaxAreaCode_Layout_0.LayoutString = resources.GetString("cbDistrictTaxAreaCode_DesignTimeLayout.LayoutString")
        Me.cbDistrictTaxAreaCode.DesignTimeLayout = cbDistrictTaxAreaCode_Layout_0
        Me.cbDistrictTaxAreaCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbDistrictTaxAreaCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDistrictTaxAreaCode.Location = New System.Drawing.Point(0, 0)
        Me.cbDistrictTaxAreaCode.Margin = New System.Windows.Forms.Padding(0)
        Me.cbDistrictTaxAreaCode.Name = "cbDistrictTaxAreaCode"
        Me.cbDistrictTaxAreaCode.ReadOnly = True
        Me.cbDistrictTaxAreaCode.SelectedIndex = -1
        Me.cbDistrictTaxAreaCode.SelectedItem = Nothing
        Me.cbDistrictTaxAreaCode.Size = New System.Drawing.Size(193, 21)
        Me.cbDistrictTaxAreaCode.TabIndex = 45
        Me.cbDistrictTaxAreaCode.Tag = "CLIENT-FILING_TYPE"
        Me.cbDistrictTaxAreaCode.Text = "(000-1) (000-2) (000-3) (000-4)"
        Me.cbDistrictTaxAreaCode.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'DistrictTaxAreaCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cbDistrictTaxAreaCode)
        Me.Name = "DistrictTaxAreaCode"
        Me.Size = New System.Drawing.Size(193, 21)
        CType(Me.cbDistrictTaxAreaCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cbDistrictTaxAreaCode As Janus.Windows.GridEX.EditControls.MultiColumnCombo
End Class
