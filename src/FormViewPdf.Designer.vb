<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormViewPdf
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
        Me.PdfPageView = New O2S.Components.PDFView4NET.PDFPageView
        Me.SuspendLayout()
        '
        'PdfPageView
        '
        Me.PdfPageView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfPageView.Name = "PdfPageView"
        '
        'FormViewPdf
        '
        Me.ClientSize = New System.Drawing.Size(700, 800)
        Me.Controls.Add(Me.PdfPageView)
        Me.Name = "FormViewPdf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PdfPageView As O2S.Components.PDFView4NET.PDFPageView
End Class
