''' <summary>
''' Checks that viewing a saved PDF opens a window titled with the file name minus its extension,
''' and that the window loads every page of the file.
''' </summary>
Public Class PdfTests
    <Fact>
    Public Sub ViewPdfShowsTheFileTitledAfterIt()
        Gui.Run(Sub()
                    Dim strRoot As String = Program.NewRoot()
                    Program.Start(strRoot)
                    ' A minimal two-page PDF. Its page tree counts 2 and lists two page objects,
                    ' and the second object is written with no spaces between its names.
                    File.WriteAllText(strRoot & "SavedForm/Form401.pdf", "%PDF-1.4" & vbLf &
                        "1 0 obj <</Type /Catalog /Pages 2 0 R>> endobj" & vbLf &
                        "2 0 obj <</Type /Pages /Kids [3 0 R 4 0 R] /Count 2>> endobj" & vbLf &
                        "3 0 obj <</Type /Page /Parent 2 0 R>> endobj" & vbLf &
                        "4 0 obj <</Type/Page/Parent 2 0 R>> endobj" & vbLf & "trailer <</Root 1 0 R>>" & vbLf & "%%EOF")
                    Gui.Answer(Of FormViewPdf)(Sub(f)
                                                   Assert.Equal("Form401", f.Text)
                                                   Assert.Equal(2, f.PdfPageView.Document.PageCount)
                                                   Assert.Contains("Form401.pdf", f.PdfPageView.Text)
                                                   f.Close()
                                               End Sub)
                    ' The answer is set up first and the call that opens the window comes last.
                    ' The saved-form path's forward slashes are turned into backslashes.
                    ViewPdf(GetSavedFormPath().Replace("/", "\") & "Form401.pdf")
                End Sub)
    End Sub
End Class
