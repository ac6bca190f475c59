' Stand-in for the O2S PDFView4NET viewer component: it renders nothing. It opens the PDF file and
' shows what it can tell without rendering: the file's name and its page count.
Imports System.Text.RegularExpressions

Namespace O2S.Components.PDFView4NET
    ''' <summary>A PDF file: its path and the number of its pages.</summary>
    Public Class PDFDocument
        Public ReadOnly Property FilePath As String
        Public ReadOnly Property PageCount As Integer

        Public Sub New(ByVal filePath As String)
            Dim bytes() As Byte = IO.File.ReadAllBytes(filePath)
            Dim text As String = System.Text.Encoding.GetEncoding(28591).GetString(bytes)
            If Not text.StartsWith("%PDF-") Then Throw New IO.InvalidDataException(filePath & " is not a PDF file.")
            Me.FilePath = filePath
            PageCount = Regex.Matches(text, "/Type\s*/Page(?![a-zA-Z])").Count
        End Sub
    End Class

    ''' <summary>The viewer: shows the document's name and page count.</summary>
    Public Class PDFPageView
        Inherits Control
        Private mDocument As PDFDocument

        Public Sub New()
            BackColor = Color.White
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Document As PDFDocument
            Get
                Return mDocument
            End Get
            Set(ByVal value As PDFDocument)
                mDocument = value
                Text = If(value Is Nothing, "", IO.Path.GetFileName(value.FilePath) & vbCrLf & value.PageCount & " page(s)")
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
