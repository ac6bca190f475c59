<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.pnlTop = New System.Windows.Forms.FlowLayoutPanel
        Me.lblFilingType = New System.Windows.Forms.Label
        Me.cmbFilingType = New System.Windows.Forms.ComboBox
        Me.cmdNewClient = New System.Windows.Forms.Button
        Me.cmdEditClient = New System.Windows.Forms.Button
        Me.cmdImport = New System.Windows.Forms.Button
        Me.cmdWorkSheet1 = New System.Windows.Forms.Button
        Me.cmdWorkSheet2 = New System.Windows.Forms.Button
        Me.cmdViewPdf = New System.Windows.Forms.Button
        Me.lvClients = New System.Windows.Forms.ListView
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFilingType, Me.cmbFilingType, Me.cmdNewClient, Me.cmdEditClient, Me.cmdImport, Me.cmdWorkSheet1, Me.cmdWorkSheet2, Me.cmdViewPdf})
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(900, 34)
        '
        'lblFilingType
        '
        Me.lblFilingType.Name = "lblFilingType"
        Me.lblFilingType.Size = New System.Drawing.Size(70, 28)
        Me.lblFilingType.Text = "Filing type:"
        Me.lblFilingType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbFilingType
        '
        Me.cmbFilingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFilingType.Name = "cmbFilingType"
        Me.cmbFilingType.Size = New System.Drawing.Size(210, 21)
        '
        'buttons
        '
        Me.cmdNewClient.Name = "cmdNewClient"
        Me.cmdNewClient.Size = New System.Drawing.Size(85, 25)
        Me.cmdNewClient.Text = "&New Client"
        Me.cmdEditClient.Name = "cmdEditClient"
        Me.cmdEditClient.Size = New System.Drawing.Size(85, 25)
        Me.cmdEditClient.Text = "&Edit Client"
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(75, 25)
        Me.cmdImport.Text = "&Import"
        Me.cmdWorkSheet1.Name = "cmdWorkSheet1"
        Me.cmdWorkSheet1.Size = New System.Drawing.Size(95, 25)
        Me.cmdWorkSheet1.Text = "Worksheet &1"
        Me.cmdWorkSheet2.Name = "cmdWorkSheet2"
        Me.cmdWorkSheet2.Size = New System.Drawing.Size(95, 25)
        Me.cmdWorkSheet2.Text = "Worksheet &2"
        Me.cmdViewPdf.Name = "cmdViewPdf"
        Me.cmdViewPdf.Size = New System.Drawing.Size(80, 25)
        Me.cmdViewPdf.Text = "View &PDF"
        '
        'lvClients
        '
        Me.lvClients.Columns.Add("ID", 50)
        Me.lvClients.Columns.Add("Business Name", 300)
        Me.lvClients.Columns.Add("Owner", 200)
        Me.lvClients.Columns.Add("City", 150)
        Me.lvClients.Columns.Add("Account Number", 150)
        Me.lvClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvClients.FullRowSelect = True
        Me.lvClients.HideSelection = False
        Me.lvClients.MultiSelect = False
        Me.lvClients.Name = "lvClients"
        Me.lvClients.View = System.Windows.Forms.View.Details
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.lvClients)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "California Sales and Use Tax System 2009"
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblFilingType As System.Windows.Forms.Label
    Friend WithEvents cmbFilingType As System.Windows.Forms.ComboBox
    Friend WithEvents cmdNewClient As System.Windows.Forms.Button
    Friend WithEvents cmdEditClient As System.Windows.Forms.Button
    Friend WithEvents cmdImport As System.Windows.Forms.Button
    Friend WithEvents cmdWorkSheet1 As System.Windows.Forms.Button
    Friend WithEvents cmdWorkSheet2 As System.Windows.Forms.Button
    Friend WithEvents cmdViewPdf As System.Windows.Forms.Button
    Friend WithEvents lvClients As System.Windows.Forms.ListView
End Class
