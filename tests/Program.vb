''' <summary>Starts the program's main window on a copy of the shipped database.</summary>
Public Class Program
    ''' <summary>A new program folder: a copy of the shipped database, its folders and the mapping file.</summary>
    Public Shared Function NewRoot() As String
        Dim strRoot As String = Path.Combine(Path.GetTempPath(), "garlerex-" & Guid.NewGuid().ToString("N")) & "/"
        Dim strBin As String = Path.GetDirectoryName(GetType(Program).Assembly.Location)
        For Each strFolder As String In {"Database", "SavedForm", "PDF", "Backup"}
            Directory.CreateDirectory(strRoot & strFolder)
        Next
        File.Copy(Path.Combine(strBin, "Database", "MitaLia.mdb"), strRoot & "Database/MitaLia.mdb")
        File.Copy(Path.Combine(strBin, "imp_0108.xml"), strRoot & "imp_0108.xml")
        Return strRoot
    End Function

    ''' <summary>The main window as the program starts it, on a new program folder.</summary>
    Public Shared Function Start(Optional ByVal strRoot As String = Nothing) As MainForm
        Global.GarleRex.My.MyProject.Forms.MainForm = Nothing
        strRootPath = If(strRoot, NewRoot())
        Dim frm As MainForm = Global.GarleRex.My.MyProject.Forms.MainForm
        frm.Show()
        Return frm
    End Function
End Class
