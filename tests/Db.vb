Imports Mono.Data.Sqlite

''' <summary>Reads and writes the program's database file behind its back, to set up and check.</summary>
Public Class Db
    ''' <summary>
    ''' Rows opens a new SQLite connection on the root's database file for each call. It binds the
    ''' values in order to the positional "?" marks and loads the whole result into a DataTable. The
    ''' Using blocks close the connection on return. A statement with no result set gives an empty
    ''' table.
    ''' </summary>
    Public Shared Function Rows(ByVal strRoot As String, ByVal sql As String, ParamArray values() As Object) As DataTable
        Using cn As New SqliteConnection("Data Source=" & strRoot & "Database/MitaLia.mdb;Version=3")
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                For Each v As Object In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                Dim t As New DataTable
                t.Load(cmd.ExecuteReader())
                Return t
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Value gives the first column of the first row as text, and Nothing when there are no rows.
    ''' </summary>
    Public Shared Function Value(ByVal strRoot As String, ByVal sql As String, ParamArray values() As Object) As String
        Dim t As DataTable = Rows(strRoot, sql, values)
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0)(0).ToString())
    End Function

    ''' <summary>Adds a client with its master location; gives its CLIENT_ID.</summary>
    Public Shared Function AddClient(ByVal strRoot As String, ByVal name As String, ByVal filingType As String, Optional ByVal zip As String = "95814", Optional ByVal taxForm As String = "A") As Integer
        Rows(strRoot, "insert into CLIENT (BUSINESS_NAME, OWNER_NAME, BUSINESS_ADDRESS, BA_CITY, BA_ZIP_CODE, AN_1, AN_2, AN_3, AN_4, FILING_TYPE, STARTED_DATE, TAX_FORM, IS_SINGLE) values (?, 'Owner', '1 Main St', 'SACRAMENTO', ?, 'SR', 'E', 'AAA', '12-345678', ?, '01/09', ?, 'YES')", name, zip, filingType, taxForm)
        ' The new CLIENT_ID is read back as the largest ID after the insert. The master location
        ' "0000" is then written with that ID, the same zip and a fixed four-quarter local code.
        Dim id As Integer = CInt(Value(strRoot, "select max(CLIENT_ID) from CLIENT"))
        Rows(strRoot, "insert into LOCATION (CLIENT_ID, SUB_OUTLET_NUMBER, ADDRESS, CITY, STATE, ZIP_CODE, LOCAL_CODE, CITY_CODE, BIZ_CODE, DISTRICT_CODE, MASTER) values (?, '0000', '1 Main St', 'SACRAMENTO', 'CA', ?, ?, '00001', '0001', '0000', 'YES')", id, zip, "(340-1) (340-2) (347-3) (347-4)")
        Return id
    End Function

    ''' <summary>How many of this process's open file handles are on the file (from /proc/self/fd).</summary>
    Public Shared Function OpenHandles(ByVal strFile As String) As Integer
        ' Each entry in /proc/self/fd is a link to an open file. readlink writes its target into
        ' the shared 4096-byte buffer and returns the length; a failure returns a negative length,
        ' which is clamped to 0 and so gives "". Each target is compared with the full path of the
        ' file.
        Dim strFull As String = Path.GetFullPath(strFile)
        Dim buf(4095) As Byte
        Return Directory.GetFileSystemEntries("/proc/self/fd").Count(
            Function(fd) System.Text.Encoding.UTF8.GetString(buf, 0, Math.Max(0, readlink(fd, buf, New IntPtr(buf.Length)).ToInt32())) = strFull)
    End Function

    ''' <summary>
    ''' readlink comes from libc, so OpenHandles works only where /proc and libc exist.
    ''' </summary>
    Private Declare Function readlink Lib "libc" (ByVal path As String, ByVal buf() As Byte, ByVal size As IntPtr) As IntPtr
End Class
