' Collects shared helpers: folder paths built on strRootPath, checks that open an Access file
' through CDBTools and look for a VERSION table, and text file wrappers that report failures
' through a ByRef string. It also has window and process helpers over user32 and ZIPCODE/LOCALCODE
' lookups through MainForm.oDBTools. The file probes open and close their own connection, while
' the lookups use the shared one.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.IO

Imports Microsoft.Win32

Module MGeneral
    ''' <summary>
    ''' Each path getter concatenates onto this directly, so an unassigned value yields a relative
    ''' path.
    ''' </summary>
    Public strRootPath As String
    Public Const MessageCaption As String = "California Sales and Use Tax System 2009"

    Public strFormSearchClientClientID As String = ""
    Public Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Public Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer

    ''' <summary>
    ''' With SWP_NOMOVE and SWP_NOSIZE set, SetWindowPos ignores the position and size arguments and
    ''' only puts the window in the topmost band.
    ''' </summary>
    Public Const HWND_TOPMOST As Integer = -1
    Public Const SWP_NOMOVE As Integer = &H2
    Public Const SWP_NOSIZE As Integer = &H1

    Public oMitaLiaEfile As MitaLiaEfile
    Public EnableEfile As Boolean

    ''' <summary>
    ''' Each row holds a start date, an end date and a third value, all as strings, with the later
    ''' range first.
    ''' </summary>
    Public aInterest(,) As String = {{"7/01/09", "12/31/09", "8"}, {"01/01/09", "06/30/09", "8"}}

    ''' <summary>
    ''' Joins the caller's form and procedure names with the exception's Source and Message into one
    ''' modal critical message box; nothing is logged or rethrown.
    ''' </summary>
    Public Sub MsgError(ByVal FormName As String, ByVal SubFuncName As String, ByVal ex As Exception)
        ' SubFuncName means Sub or Function Name
        Dim tmpString As String
        tmpString = "Form : " & FormName & vbCrLf & _
                    "Sub & Function : " & SubFuncName & vbCrLf & _
                    "Source : " & ex.Source & vbCrLf & _
                    "Description : " & ex.Message() & vbCrLf & vbCrLf & _
                    "Please copy the error messages then email to us at support@taxsoftware.example, or call tech support at (555) 010-0199."
        MsgBox(tmpString, MsgBoxStyle.Critical, "Error Information")
    End Sub

    ''' <summary>
    ''' strRootPath must end with a backslash. For example "C:\MitaLia\" gives
    ''' "C:\MitaLia\Database\MitaLia.mdb".
    ''' </summary>
    Public Function GetDBPath() As String
        GetDBPath = strRootPath & "Database\MitaLia.mdb"
    End Function

    Public Function GetSavedFormPath() As String
        GetSavedFormPath = strRootPath & "SavedForm\"
    End Function

    Public Function GetPDFPath() As String
        GetPDFPath = strRootPath & "PDF\"
    End Function

    Public Function GetBackupPath() As String
        GetBackupPath = strRootPath & "Backup\"
    End Function

    ''' <summary>
    ''' Removes the first hyphen, returns five or fewer characters unchanged, cuts ten characters to
    ''' nine, then puts a hyphen after the fifth. For example 92101-1234 gives 921011234 and then
    ''' 92101-1234 again, 1234567890 gives 12345-6789, and 9210 stays as it is.
    ''' </summary>
    Public Function FormatZipcode(ByVal strZipcode As String) As String
        Dim pos As Integer
        Dim strTmpZipCode As String

        pos = strZipcode.IndexOf("-")
        If pos = -1 Then
            strTmpZipCode = strZipcode
        Else
            strTmpZipCode = strZipcode.Substring(0, pos) & strZipcode.Substring(pos + 1)
        End If
        If strTmpZipCode.Length <= 5 Then
            Return strTmpZipCode
        End If
        If strTmpZipCode.Length = 10 Then
            strTmpZipCode = strTmpZipCode.Substring(0, 9)
        End If
        Return strTmpZipCode.Substring(0, 5) & "-" & strTmpZipCode.Substring(5)
    End Function

    ''' <summary>
    ''' Returns True only when the file exists, its table list can be read, and one entry is a user
    ''' table named VERSION; a missing file returns False without connecting.
    ''' </summary>
    Public Function isMitaLiaDatabase(ByVal strPath As String) As Boolean
        Dim oConnValue As CDBTools
        oConnValue = New CDBTools

        Dim otb As DataTable
        If System.IO.File.Exists(strPath) Then
            oConnValue.ConnectDB(strPath)
            Try
                otb = oConnValue.Connection.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, _
                    New Object() {Nothing, Nothing, Nothing, Nothing})
            Catch ex As Exception
                MsgBox("File Error !", MsgBoxStyle.Critical)
                oConnValue.Connection.Close()
                ' Exit Function leaves the Boolean result at its default, so a schema read failure
                ' reports False after the message.
                Exit Function
            End Try
            Dim Found As Boolean = False
            For i As Integer = 0 To otb.Rows.Count - 1
                If otb.Rows(i)("TABLE_TYPE").ToString = "TABLE" And _
                    otb.Rows(i)("TABLE_NAME").ToString = "VERSION" Then
                    Found = True
                End If
            Next
            oConnValue.Connection.Close()
            Return Found

        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Runs the same VERSION table check, then reads the VERSION column of that table with the
    ''' filter 1=1, which places no condition, and returns the first field as text. A missing file,
    ''' a schema error or a missing table returns an empty string.
    ''' </summary>
    Public Function GetMitaLiaVersion(ByVal strpath As String) As String
        Dim oConnValue As CDBTools
        oConnValue = New CDBTools

        Dim otb As DataTable
        If System.IO.File.Exists(strpath) Then
            oConnValue.ConnectDB(strpath)
            Try
                otb = oConnValue.Connection.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, _
                    New Object() {Nothing, Nothing, Nothing, Nothing})
            Catch ex As Exception
                MsgBox("File Error !", MsgBoxStyle.Critical)
                oConnValue.Connection.Close()
                Return ""
            End Try
            Dim Found As Boolean = False
            For i As Integer = 0 To otb.Rows.Count - 1
                If otb.Rows(i)("TABLE_TYPE").ToString = "TABLE" And _
                    otb.Rows(i)("TABLE_NAME").ToString = "VERSION" Then
                    Found = True
                End If
            Next
            If Found Then
                Dim oDR As DataRow
                oDR = oConnValue.LoadToDataRow("VERSION", "VERSION", "1=1")
                oConnValue.Connection.Close()
                Return CStr(oDR(0))
            Else
                oConnValue.Connection.Close()
                Return ""
            End If
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Asks each AcroRd32 and Acrobat process to close its main window and kills it when
    ''' CloseMainWindow returns False, as it does for a process with no main window; a True result
    ''' does not wait for the exit.
    ''' </summary>
    Public Sub KillAcrobat()
        Dim proc As Process
        For Each proc In Process.GetProcessesByName("AcroRd32")
            If proc.CloseMainWindow() = False Then proc.Kill()
        Next
        For Each proc In Process.GetProcessesByName("Acrobat")
            If proc.CloseMainWindow() = False Then proc.Kill()
        Next
    End Sub

    Public Sub OpenURL(ByVal URL As String)

        Process.Start(URL)
    End Sub

    ''' <summary>
    ''' Finds a window by a title built from FDFName, for example Tax.fdf giving Tax.fdf - Foxit
    ''' Reader 2.3 - [Tax.fdf], and makes it topmost.
    ''' </summary>
    Public Sub setFoxitReaderOntop(ByVal FDFName As String)
        Dim lpClassName As String = Nothing

        Dim lpWindowName As String = FDFName & " - Foxit Reader 2.3 - [" & FDFName & "]"

        Dim hwnd As Integer = FindWindow(lpClassName, lpWindowName)

        ' The variables and the argument order are both swapped, so the loop repeats the same
        ' title-only lookup without delay or limit and returns only once such a window exists.
        Do While hwnd = 0
            lpWindowName = Nothing
            lpClassName = FDFName & " - Foxit Reader 2.3 - [" & FDFName & "]"
            hwnd = FindWindow(lpWindowName, lpClassName)
        Loop

        SetWindowPos(hwnd, HWND_TOPMOST, 0, 0, 0, 0, SWP_NOMOVE + _
            SWP_NOSIZE)

    End Sub

    Public Sub ViewPdf(ByVal sPDFFileName As String)
        FormViewPdf.PDFFileName = sPDFFileName
        Dim Title As String
        ' Takes the name after the last backslash minus its last four characters. For
        ' C:\x\Report.pdf the last backslash is at 4 and the length is 15, so the substring starts
        ' at 5 and runs 15 - 4 - 5 = 6 characters, giving Report.
        Title = sPDFFileName.Substring(sPDFFileName.LastIndexOf("\") + 1, sPDFFileName.Length - sPDFFileName.LastIndexOf("\") - 5)
        FormViewPdf.PDFFormTitle = Title
        FormViewPdf.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads the whole file as text; on any failure the message goes into ErrInfo and the function
    ''' returns Nothing.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String, _
           Optional ByRef ErrInfo As String = "") As String

        Dim strContents As String
        Dim objReader As StreamReader
        Try

            objReader = New StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch ex As Exception
            ErrInfo = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' StreamWriter given only a path overwrites an existing file. The result becomes True only
    ''' after the Using block has written and closed the file, so any failure returns False with the
    ''' message in ErrInfo.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String, _
        ByVal FullPath As String, _
        Optional ByRef ErrInfo As String = "") As Boolean

        Dim bAns As Boolean = False

        Try
            Using objWriter As New StreamWriter(FullPath)
                objWriter.Write(strData)
            End Using
            bAns = True
        Catch ex As Exception
            ErrInfo = ex.Message
        End Try
        Return bAns
    End Function

    ''' <summary>
    ''' Searches only the direct children of containerObj, late-bound under Option Strict Off,
    ''' comparing trimmed names case-insensitively. The first match is returned; no match, or any
    ''' exception such as an object without Controls, returns Nothing.
    ''' </summary>
    Public Function getControlFromName(ByRef containerObj As Object, ByVal name As String) As Control

        Dim c As Control
        Try
            For Each c In containerObj.Controls
                If c.Name.ToUpper.Trim = name.ToUpper.Trim Then
                    Return c
                End If
            Next
        Catch ex As Exception

        End Try
    End Function


    ''' <summary>
    ''' Reads the NT CurrentVersion value first; if it is absent, the 9x key is read and an empty
    ''' string is returned whatever it holds. NT values map by their first three characters, for
    ''' example 4.0 to NT 4.0, 5.1 to XP and 6.1 to 7, and any other value gives an empty string.
    ''' </summary>
    Public Function GetWindowsVersion() As String
        Dim CurrentVersion As String
        'Try to get the value from the Nt Registry
        CurrentVersion = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "CurrentVersion", Nothing))
        If CurrentVersion Is Nothing Then
            'Get the windows version number
            CurrentVersion = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion", "VersionNumber", Nothing))
            Select Case CurrentVersion.Substring(0, 3)
                Case "4.0"
                Case "4.9"

            End Select
            'This is a win9x install
            Return ""
        End If
        'This is an NT install
        If CurrentVersion.Substring(0, 1) = "3" Or _
                    CurrentVersion.Substring(0, 1) = "4" Then
            'This is either nt3.5x or nt4.0 without valid service pack information
            Return "NT " & CurrentVersion.Substring(0, 3)
        Else
            Select Case CurrentVersion.Substring(0, 3)
                Case "5.0"
                    Return "2000"
                Case "5.1"
                    Return "XP"
                Case "5.2"
                    Return "2003"
                Case "6.0"
                    Return "Vista"
                Case "6.1"
                    Return "7"
            End Select
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Slots 1 to 4 start at 000, and slot 0 is never read. LOCALCODE rows whose district name
    ''' starts with city of and the zip's city fill each slot whose rate column is not x, with a
    ''' later row overwriting an earlier one. Slots still at 000 are then filled the same way from
    ''' rows starting with the county name. An unknown zip returns an empty string.
    ''' </summary>
    Public Function getTaxCode(ByVal zipcode As String, ByVal strFILING_TYPE As String) As String
        Dim i, j As Byte
        Dim tmpArray(4) As String
        tmpArray(0) = "000"
        tmpArray(1) = "000"
        tmpArray(2) = "000"
        tmpArray(3) = "000"
        tmpArray(4) = "000"

        Dim oDR As DataRow
        oDR = MainForm.oDBTools.LoadToDataRow("ZIPCODE", "CITY,COUNTYNAME", "ZIPCODE='" & Replace(zipcode, "'", "''") & "'")
        Dim ds As DataSet
        Dim strCity As String
        Dim strCounty As String
        Dim strTaxCode As String

        If Not oDR Is Nothing Then
            strCity = CStr(oDR.Item("CITY"))
            strCounty = CStr(oDR.Item("COUNTYNAME"))
            ds = MainForm.oDBTools.LoadToDataset("LOCALCODE", "*", "DISTRICT_TAX_NAME LIKE 'city of " & Replace(strCity, "'", "''") & "%'")
            If ds.Tables("LOCALCODE").Rows.Count <> 0 Then
                For i = 0 To ds.Tables("LOCALCODE").Rows.Count - 1
                    For j = 1 To 4
                        ' For a June 30 fiscal year filing, slots 3 and 4 read the TAX_RATE2008_
                        ' columns, for example TAX_RATE2008_3, instead of TAX_RATE_.
                        If (j = 3 Or j = 4) And strFILING_TYPE = "Fiscal Year Ended June 30" Then
                            If ds.Tables("LOCALCODE").Rows(i).Item("TAX_RATE2008_" & CStr(j)) <> "x" Then
                                tmpArray(j) = CStr(ds.Tables("LOCALCODE").Rows(i).Item("LOCAL_CODE_ID"))
                            End If
                        Else
                            If ds.Tables("LOCALCODE").Rows(i).Item("TAX_RATE_" & CStr(j)) <> "x" Then
                                tmpArray(j) = CStr(ds.Tables("LOCALCODE").Rows(i).Item("LOCAL_CODE_ID"))
                            End If
                        End If
                    Next
                Next
            End If
            For j = 1 To 4
                If tmpArray(j) = "000" Then
                    ds = MainForm.oDBTools.LoadToDataset("LOCALCODE", "*", "DISTRICT_TAX_NAME LIKE '" & Replace(strCounty, "'", "''") & "%'")
                    If ds.Tables("LOCALCODE").Rows.Count <> 0 Then
                        For i = 0 To ds.Tables("LOCALCODE").Rows.Count - 1
                            If (j = 3 Or j = 4) And strFILING_TYPE = "Fiscal Year Ended June 30" Then
                                If ds.Tables("LOCALCODE").Rows(i).Item("TAX_RATE2008_" & CStr(j)) <> "x" Then
                                    tmpArray(j) = CStr(ds.Tables("LOCALCODE").Rows(i).Item("LOCAL_CODE_ID"))
                                End If
                            Else
                                If ds.Tables("LOCALCODE").Rows(i).Item("TAX_RATE_" & CStr(j)) <> "x" Then
                                    tmpArray(j) = CStr(ds.Tables("LOCALCODE").Rows(i).Item("LOCAL_CODE_ID"))
                                End If
                            End If
                        Next
                    End If
                End If
            Next
            ' If slots 1, 3 and 4 hold 123 and slot 2 stayed empty, this gives (123-1) (000-2)
            ' (123-3) (123-4).
            strTaxCode = "(" & tmpArray(1) & "-1) (" & tmpArray(2) & "-2) (" & tmpArray(3) & "-3) (" & tmpArray(4) & "-4)"
            Return strTaxCode
        Else
            Return ""
        End If  'If Not oDR Is Nothing
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is Object. Distinct city and county pairs are read
    ''' in county order and their county names joined with or, so counties A and B give County: A or
    ''' B. A county shared by two cities appears twice, and no rows give an empty string.
    ''' </summary>
    Public Function getCounty(ByVal zipcode As String)
        Dim ds As DataSet
        ds = MainForm.oDBTools.LoadToDataset("ZIPCODE", "DISTINCT CITY,COUNTYNAME", "ZIPCODE='" & Replace(zipcode, "'", "''") & "' order by COUNTYNAME")
        Dim i As Byte
        Dim strCounty As Object = ""
        If ds.Tables(0).Rows.Count > 0 Then
            strCounty = ds.Tables(0).Rows(0).Item("COUNTYNAME")
            For i = 1 To ds.Tables(0).Rows.Count - 1
                strCounty = strCounty & " or " & ds.Tables(0).Rows(i).Item("COUNTYNAME")
            Next
            strCounty = "County: " & strCounty
        End If
        Return strCounty
    End Function


End Module
