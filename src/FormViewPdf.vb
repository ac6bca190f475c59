Imports O2S.Components.PDFView4NET

''' <summary>Shows a PDF file; MGeneral.ViewPdf sets the file and the title before ShowDialog.</summary>
Public Class FormViewPdf

    Public Property PDFFileName() As String
        Get
            Return If(PdfPageView.Document Is Nothing, "", PdfPageView.Document.FilePath)
        End Get
        Set(ByVal value As String)
            PdfPageView.Document = New PDFDocument(value)
        End Set
    End Property

    Public Property PDFFormTitle() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property
End Class
