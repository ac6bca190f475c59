' Stand-in for Jet/OleDb: Mono's System.Data.OleDb throws "OleDb is not implemented" and the Jet
' provider is a Windows DLL. These are the OleDb members the program calls, handing the work on to
' SQLite (Mono.Data.Sqlite over Debian's libsqlite3); the .mdb file named by Data Source is a SQLite
' file. Compiled into the program, so its types win over System.Data's OleDb names.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public Class OleDbConnection
        Implements IDisposable
        Public Property ConnectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>Opens the file named by Data Source; like Jet, a missing file is an error.</summary>
        Public Sub Open()
            Dim m As Match = Regex.Match(ConnectionString, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New OleDbException("No Data Source in the connection string.")
            Dim path As String = m.Groups(1).Value.Trim().Replace("\", "/")
            If Not IO.File.Exists(path) Then Throw New OleDbException("Could not find file '" & path & "'.")
            Sqlite = New SqliteConnection("Data Source=" & path & ";Version=3")
            Sqlite.Open()
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ''' <summary>The user tables and views, with TABLE_NAME and TABLE_TYPE ("TABLE" or "VIEW").</summary>
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions() As Object) As DataTable
            ' Unlike OleDb, which filters schema rows by the Guid and restrictions and returns
            ' more columns, this stub ignores both arguments and lists every user table and view.
            Dim result As New DataTable("Tables")
            result.Columns.Add("TABLE_NAME", GetType(String))
            result.Columns.Add("TABLE_TYPE", GetType(String))
            Using cmd As New SqliteCommand("select name, upper(type) from sqlite_master where type in ('table','view') and name not like 'sqlite_%' order by name", Sqlite)
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        result.Rows.Add(reader.GetString(0), reader.GetString(1))
                    End While
                End Using
            End Using
            Return result
        End Function
    End Class

    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>Positional parameters, bound in order to the ? marks of the command.</summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>
        ''' The name is ignored and the value itself is returned, where OleDb returns an
        ''' OleDbParameter.
        ''' </summary>
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As Object
            Values.Add(value)
            Return value
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        ''' <summary>
        ''' Never read in this stub, so StoredProcedure or TableDirect run as plain text, unlike
        ''' OleDb.
        ''' </summary>
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>The command in SQLite's dialect: Access's "select top N" becomes "limit N".</summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim sql As String = CommandText
            Dim top As Match = Regex.Match(sql, "^\s*select\s+top\s+(\d+)\s+(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If top.Success Then sql = "select " & top.Groups(2).Value & " limit " & top.Groups(1).Value
            Dim cmd As New SqliteCommand(sql, Connection.Sqlite)
            For Each value As Object In Parameters.Values
                Dim p As SqliteParameter = cmd.CreateParameter()
                p.Value = If(value, DBNull.Value)
                cmd.Parameters.Add(p)
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly mReader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            mReader = reader
        End Sub

        Public Function Read() As Boolean
            Return mReader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return mReader(name)
            End Get
        End Property

        Public Sub Close()
            mReader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly mCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal connection As OleDbConnection)
            mCommand = New OleDbCommand(selectCommandText, connection)
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            mCommand = selectCommand
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            ' OleDb's Fill opens a closed connection itself; this stub opens nothing, so it must
            ' already be open.
            Using cmd As SqliteCommand = mCommand.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                Return adapter.Fill(dataSet, srcTable)
            End Using
        End Function
    End Class
End Namespace
