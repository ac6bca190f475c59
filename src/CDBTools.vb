Option Strict Off
Imports O2S.Components.PDFView4NET
Imports Janus.Windows.GridEX
Imports System.Data.OleDb
Imports Janus.Windows.GridEX.EditControls
Imports Janus.Windows.EditControls

''' <summary>
''' CDBTools keeps one OleDb connection to a Jet database and moves values between the field lists
''' that Tables(ContainerControl, TableName) returns and that database, building select, insert,
''' update and delete statements as text. Members with a Catch show the error through MyMsgBox and
''' return normally, so their callers never receive the exception.
''' </summary>
Public Class CDBTools
    Inherits CDBTables
    ''' <summary>
    ''' Every command in this class runs on this one connection; it stays open after ConnectDB, and
    ''' no member of this class closes it.
    ''' </summary>
    Dim oCn As New OleDb.OleDbConnection
    ''' <summary>
    ''' Holds the text of the most recent statement any member built, so it can be read after a call
    ''' to see what ran; each call overwrites it.
    ''' </summary>
    Public SQL As String
    ''' <summary>
    ''' Shared scratch buffer: BuildArraySelect and BuildArrayInsert write it, and SelectData and
    ''' InsertData read it right after, so a build call must come immediately before its use.
    ''' </summary>
    Private ArrayFieldName As String
    Private ArrayFieldValue As String
    ''' <summary>
    ''' Replaced by each call to AssignFieldType or LoadToDataset, so it always refers to the
    ''' adapter of the latest such call.
    ''' </summary>
    Public oDataAdapter As OleDbDataAdapter
    Private sPathDB As String
    ''' <summary>
    ''' Copied from the connection only after Open succeeds, so it stays empty if opening fails.
    ''' </summary>
    Private mConnectionString As String = ""

    ''' <summary>
    ''' Opens the Jet connection for the given file path; on failure it only shows a message, and
    ''' sPathDB takes the new path in either case because it is set in Finally.
    ''' </summary>
    Public Sub ConnectDB(ByVal sPath As String)
        Try
            ' Setting ConnectionString on an already open OleDbConnection throws, so calling this
            ' a second time while connected ends in the Catch and leaves the first connection in
            ' use.
            oCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & sPath
            oCn.Open()
            mConnectionString = oCn.ConnectionString
        Catch Ex As Exception
            MyMsgBox(Ex, vbCritical, "ConnectDB", "Database Connection")
        Finally
            sPathDB = sPath
        End Try
    End Sub
    Public ReadOnly Property Connection() As OleDb.OleDbConnection
        Get
            Return oCn
        End Get
    End Property
    ''' <summary>
    ''' Passes the call straight to the base class implementation.
    ''' </summary>
    Public Overloads Sub GetControls(ByVal frm As System.Windows.Forms.Control)
        MyBase.GetControls(frm)
    End Sub
    ''' <summary>
    ''' Looks up the CTable for this container and table name and hands it to the other
    ''' GetControlsValue overload; UpdateData and InsertData call this before they build parameters
    ''' from FieldValue.
    ''' </summary>
    Private Overloads Sub GetControlsValue(ByVal ContainerControl As Control, ByVal sTableName As String)
        Dim oTable As CTable
        oTable = Tables(ContainerControl, sTableName)
        GetControlsValue(oTable)
    End Sub
    ''' <summary>
    ''' Fetches at most one row holding exactly the table's fields in order, then copies each result
    ''' column's .NET type name (for example "System.String") into FieldType of the field at the
    ''' same index. Fill still builds the columns when the table has no rows, so types are found
    ''' even for an empty table.
    ''' </summary>
    Private Sub AssignFieldType(ByVal ContainerControl As Control, ByVal TableName As String)
        Dim i As Integer
        Dim iColumnDS As Integer
        Dim iColumnTB As Integer
        Dim oDataSet As New DataSet
        Dim oTable As CTable
        Dim ArrayField As String = ""
        oTable = Tables(ContainerControl, TableName)
        For iColumnTB = 0 To oTable.Fields.Count - 1
            ' Brackets let names with spaces or reserved words through; with fields A and B the
            ' text is "[A],[B]," before the trailing comma is cut below.
            ArrayField &= "[" & oTable.Fields(iColumnTB).FieldName & "],"
        Next
        ' With no fields the length is 0 and Left with -1 throws; this method has no Catch, so the
        ' exception goes to the caller.
        ArrayField = Left(ArrayField, Len(ArrayField) - 1)

        SQL = "select top 1 " & ArrayField & " from " & TableName
        oDataAdapter = New OleDb.OleDbDataAdapter(SQL, oCn)
        oDataAdapter.Fill(oDataSet, TableName)
        ' Column i of the result lines up with Fields(i) because the select list was built in the
        ' same order.
        For i = 0 To oDataSet.Tables(TableName).Columns.Count - 1
            oTable.Fields(i).FieldType = oDataSet.Tables(TableName).Columns(i).DataType.ToString
        Next
    End Sub
    ''' <summary>
    ''' Reads the controls' values and writes them to every row matching Condition, which is raw SQL
    ''' appended after "where"; an empty Condition adds no where clause, so every row in the table
    ''' is updated.
    ''' </summary>
    Public Sub UpdateData(ByVal ContainerControl As Control, ByVal TableName As String, Optional ByVal Condition As String = "")
        Dim strSet As String = ""
        Dim iColumn As Integer
        Dim oTable As CTable
        Dim oCommand As OleDb.OleDbCommand
        'Lay du lieu va gan vao cac doi tuong
        Try
            ' FieldType must be filled before GetParameterValue converts each value below, since
            ' the conversion is chosen by that type name.
            AssignFieldType(ContainerControl, TableName)
            GetControlsValue(ContainerControl, TableName)
            oTable = Tables(ContainerControl, TableName)
            AssignFieldType(ContainerControl, TableName)
            oCommand = New OleDbCommand()
            For iColumn = 0 To oTable.Fields.Count - 1
                ' OleDb binds "?" placeholders by position and ignores parameter names, so
                ' parameter i must be added in the same order as the i-th "Name=?"; the "@p" names
                ' are only labels.
                strSet &= oTable.Fields(iColumn).FieldName & "=?,"
                oCommand.Parameters.AddWithValue("@p" & iColumn, GetParameterValue(oTable.Fields(iColumn).FieldValue, oTable.Fields(iColumn).FieldType))
            Next
            strSet = Left(strSet, Len(strSet) - 1)
            ' With fields Name and Age, TableName "T" and Condition "ID=5", this gives "update T
            ' set Name=?,Age=? where ID=5".
            SQL = "update " & TableName & " set " & strSet & IIf(Condition = "", "", " where " & Condition)
            oCommand.CommandText = SQL
            oCommand.Connection = oCn
            oCommand.ExecuteNonQuery()
        Catch ex As Exception
            MyMsgBox(ex, vbCritical, "UpdateData", "Update Database")
        End Try
    End Sub
    ''' <summary>
    ''' Returns True as soon as one field's control differs from its stored FieldValue;
    ''' CField.HasChange puts each stored value back, so the check leaves every field's value as it
    ''' was.
    ''' </summary>
    Public Function HasChange(ByVal ContainerControl As Control, ByVal TableName As String) As Boolean
        Dim oTable As CTable
        Dim oField As CField
        oTable = Tables(ContainerControl, TableName)
        For Each oField In oTable.Fields
            If oField.HasChange Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Builds a table-qualified select list such as "T.[A],T.[B]" in Fields order, which SelectData
    ''' relies on when it reads columns by index.
    ''' </summary>
    Private Sub BuildArraySelect(ByVal ContainerControl As Control, ByVal TableName As String)
        Dim i As Integer
        Dim oTable As CTable
        oTable = Tables(ContainerControl, TableName)
        ArrayFieldName = ""
        For i = 0 To oTable.Fields.Count - 1
            ArrayFieldName &= TableName & ".[" & oTable.Fields(i).FieldName & "],"
        Next
        ArrayFieldName = Left(ArrayFieldName, Len(ArrayFieldName) - 1)
    End Sub
    ''' <summary>
    ''' Builds the unbracketed name list "A,B" and a placeholder list "?,?" with exactly one "?" per
    ''' field, both in Fields order so InsertData's parameters line up by position.
    ''' </summary>
    Private Sub BuildArrayInsert(ByVal ContainerControl As Control, ByVal TableName As String)
        Dim i As Integer
        Dim oTable As CTable
        ArrayFieldName = ""
        oTable = Tables(ContainerControl, TableName)
        For i = 0 To oTable.Fields.Count - 1
            ArrayFieldName &= oTable.Fields(i).FieldName & ","
        Next
        ArrayFieldName = Left(ArrayFieldName, Len(ArrayFieldName) - 1)
        ArrayFieldValue = ""
        For i = 0 To oTable.Fields.Count - 1
            ArrayFieldValue &= "?,"
        Next
        ArrayFieldValue = Left(ArrayFieldValue, Len(ArrayFieldValue) - 1)
    End Sub
    ''' <summary>
    ''' Adds one row from the controls' values: values are read first, then types, then the column
    ''' and placeholder lists, and parameters are added in Fields order to match the "?"
    ''' placeholders.
    ''' </summary>
    Public Sub InsertData(ByVal ContainerControl As Control, ByVal TableName As String)
        ''Lay du lieu va gan vao cac doi tu'ong

        Dim oCommand As OleDbCommand
        Dim oTable As CTable
        Dim i As Integer
        Try
            GetControlsValue(ContainerControl, TableName)
            AssignFieldType(ContainerControl, TableName)
            BuildArrayInsert(ContainerControl, TableName)
            ' For fields A and B in table T this yields "insert into T(A,B) values (?,?)".
            SQL = "insert into " & TableName & _
                "(" & ArrayFieldName & ") values (" & _
                ArrayFieldValue & ")"
            oCommand = New OleDbCommand(SQL, oCn)
            oTable = Tables(ContainerControl, TableName)
            For i = 0 To oTable.Fields.Count - 1
                oCommand.Parameters.AddWithValue("@p" & i, GetParameterValue(oTable.Fields(i).FieldValue, oTable.Fields(i).FieldType))
            Next
            oCommand.ExecuteNonQuery()
        Catch ex As Exception
            MyMsgBox(ex, vbCritical, "InsertData", "Insert Database")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the largest value of FieldName, or 0 when the table has no rows or only nulls,
    ''' because kq keeps its default. There is no Catch, so a failing query throws to the caller.
    ''' </summary>
    Public Function GetMaxID(ByVal TableName As String, ByVal FieldName As String) As Long
        Dim oDataReader As OleDbDataReader
        Dim oCommand As New OleDbCommand
        Dim kq As Long
        SQL = "select max(" & FieldName & ") as MAXID from " & TableName
        oCommand.Connection = oCn
        oCommand.CommandType = CommandType.Text
        oCommand.CommandText = SQL
        oDataReader = oCommand.ExecuteReader
        While oDataReader.Read()
            If Not IsDBNull(oDataReader.Item("MAXID")) Then
                ' Option Strict Off lets the value convert implicitly to Long; a maximum that
                ' cannot convert throws InvalidCastException.
                kq = oDataReader.Item("MAXID")
            End If
        End While
        oDataReader.Close()
        Return kq
    End Function
    ''' <summary>
    ''' Condition is raw SQL after "where"; an empty Condition removes every row of the table.
    ''' </summary>
    Public Sub DeleteData(ByVal TableName As String, Optional ByVal Condition As String = "")
        Dim oCommand As OleDbCommand
        Try
            SQL = "delete from " & TableName & IIf(Condition = "", "", " where " & Condition)
            oCommand = New OleDbCommand(SQL, oCn)
            oCommand.ExecuteNonQuery()
        Catch ex As Exception
            MyMsgBox(ex, vbCritical, "DeleteData", "Delete Database")
        End Try
    End Sub
    ''' <summary>
    ''' Turns a string into SQL literal text by type name: dates are wrapped in "#", strings are
    ''' trimmed with single quotes doubled (" O'Neil " becomes "'O''Neil'"), doubles go through CDbl
    ''' and back to text, and other types pass unchanged.
    ''' </summary>
    Private Function GetDataFormat(ByVal strValue As String, ByVal strDataType As String) As String
        Dim kq As String
        Select Case strDataType
            Case "System.DateTime"
                kq = "#" & strValue & "#"
            Case "System.String"
                kq = "'" & Replace(Trim(strValue), "'", "''") & "'"
            Case "System.Double"
                kq = CDbl(strValue)
            Case Else
                kq = strValue
        End Select
        Return kq
    End Function
    ''' <summary>
    ''' Converts the string FieldValue into a typed parameter value chosen by FieldType. CDate and
    ''' CDbl throw on an empty string, so an empty control bound to a date or double field makes
    ''' UpdateData or InsertData end in their Catch.
    ''' </summary>
    Private Function GetParameterValue(ByVal strValue As String, ByVal strDataType As String) As Object
        Select Case strDataType
            Case "System.DateTime"
                Return CDate(strValue)
            Case "System.String"
                Return Trim(strValue)
            Case "System.Double"
                Return CDbl(strValue)
            Case Else
                ' Type.GetType resolves core names such as "System.Int32" without an assembly
                ' name; for "System.Int32" the text "42" becomes 42, while unknown names or types
                ' that are not IConvertible return the text unchanged.
                Dim oType As System.Type = System.Type.GetType(strDataType)
                If oType IsNot Nothing AndAlso GetType(IConvertible).IsAssignableFrom(oType) Then
                    Return Convert.ChangeType(strValue, oType)
                End If
                Return strValue
        End Select
    End Function

    ''' <summary>
    ''' Runs any statement text on the open connection; InsertSQL and UpdateSQL differ only in the
    ''' title of the error message.
    ''' </summary>
    Public Sub InsertSQL(ByVal SQL As String)
        Dim oCommand As OleDbCommand
        Try
            oCommand = New OleDbCommand(SQL, oCn)
            oCommand.ExecuteNonQuery()
        Catch ex As Exception
            MyMsgBox(ex, vbCritical, "InsertSQL", "Insert Database")
        End Try
    End Sub
    Public Sub UpdateSQL(ByVal SQL As String)
        Dim oCommand As OleDbCommand
        Try
            oCommand = New OleDbCommand(SQL, oCn)
            oCommand.ExecuteNonQuery()
        Catch ex As Exception
            MyMsgBox(ex, vbCritical, "UpdateSQL", "Update Database")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the select with "*" when FieldSelect is empty and a where clause only when Condition
    ''' is not empty, then fills a DataTable named after TableName. On failure it returns Nothing
    ''' after the message, so callers must check for Nothing.
    ''' </summary>
    Public Function LoadToDataset(ByVal TableName As String, Optional ByVal FieldSelect As String = "", Optional ByVal Condition As String = "") As DataSet
        Dim oDataSet As New DataSet
        Try
            ' LoadToDataset("T", "A,B", "ID=1") produces "select A,B from T where ID=1".
            SQL = "select " & IIf(FieldSelect = "", "*", FieldSelect) & " from " & TableName & IIf(Condition = "", "", " where " & Condition)
            oDataAdapter = New OleDbDataAdapter(SQL, oCn)
            oDataAdapter.Fill(oDataSet, TableName)
            Return oDataSet
        Catch ex As Exception
            MyMsgBox(ex, vbCritical, "LoadToDataSet", "Load DataSet")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns a reader that is still open on the shared connection; the caller owns it and must
    ''' close it.
    ''' </summary>
    Public Function LoadToDataReader(ByVal TableName As String, Optional ByVal FieldSelect As String = "", Optional ByVal Condition As String = "") As OleDbDataReader
        Try
            SQL = "select " & IIf(FieldSelect = "", "*", FieldSelect) & " from " & TableName & IIf(Condition = "", "", " where " & Condition)
            Dim oReader As OleDbDataReader
            Dim oCommand As New OleDbCommand
            oCommand.CommandType = CommandType.Text
            oCommand.CommandText = SQL
            oCommand.Connection = oCn
            oReader = oCommand.ExecuteReader
            Return oReader
        Catch ex As Exception
            MyMsgBox(ex, vbCritical, "LoadToDataSet", "Load DataSet")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns only the first row of the result, or Nothing when the load failed or found no rows.
    ''' </summary>
    Public Function LoadToDataRow(ByVal TableName As String, ByVal FieldSelect As String, ByVal Condition As String) As DataRow
        Dim oDataSet As DataSet
        Dim oRecord As DataRow
        oDataSet = LoadToDataset(TableName, FieldSelect, Condition)
        If Not oDataSet Is Nothing Then
            If oDataSet.Tables(0).Rows.Count > 0 Then
                oRecord = oDataSet.Tables(0).Rows(0)
                Return oRecord
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads the first matching row into the table's fields by column position and pushes them to
    ''' the controls; with no row the controls are reset through ResetValueOfControl(""). If
    ''' LoadToDataset returns Nothing, reading Tables(0) fails inside the Try and a second message
    ''' appears.
    ''' </summary>
    Public Sub SelectData(ByVal ContainerControl As Control, ByVal TableName As String, Optional ByVal Condition As String = "")
        Dim i As Integer
        Dim oRecord As DataRow
        Dim oDataSet As DataSet
        Dim oTable As CTable
        BuildArraySelect(ContainerControl, TableName)
        oDataSet = LoadToDataset(TableName, ArrayFieldName, Condition)
        oTable = Tables(ContainerControl, TableName)
        Try
            If oDataSet.Tables(0).Rows.Count = 0 Then
                oTable.ResetValueOfControl("")
            Else
                oRecord = oDataSet.Tables(0).Rows(0)
                For i = 0 To oTable.Fields.Count - 1
                    ' DBNull becomes an empty string; other values convert to text through Option
                    ' Strict Off, so a date arrives as its current-culture text.
                    oTable.Fields(i).FieldValue = IIf(IsDBNull(oRecord(i)), "", oRecord(i))
                Next
            End If
            SetControlsValue(oTable)
        Catch ex As Exception
            MyMsgBox(ex, vbCritical, "SelectData", "Select Database")
        End Try
    End Sub

    ''' <summary>
    ''' Turns the given grid column into a combo whose value list comes from FieldName in the table.
    ''' FieldName serves both as the select list and as the member passed to PopulateValueList, so
    ''' it must name a single column. Any failure shows only a short generic message.
    ''' </summary>
    Public Sub DoLoadComboGrid(ByVal TableName As String, ByVal FieldName As String, ByVal grd As Janus.Windows.GridEX.GridEX, ByVal columnIndex As Integer, Optional ByVal condition As String = "")
        Dim oDataset As New DataSet
        Dim column As Janus.Windows.GridEX.GridEXColumn
        column = grd.RootTable.Columns(columnIndex)
        Try
            oDataset = LoadToDataset(TableName, FieldName, condition)
            column.HasValueList = True
            column.EditType = EditType.Combo
            column.ValueList.PopulateValueList(oDataset.Tables(0).DefaultView, FieldName)
        Catch ex As Exception
            MsgBox("DoLoadComboGrid Error!")
        End Try
    End Sub

    ''' <summary>
    ''' Binds the whole result table to the multi-column combo with fieldShow as ValueMember, builds
    ''' the drop-down columns from the table, hides the headers and the optional fieldHide column,
    ''' then selects the first row when there is one.
    ''' </summary>
    Public Sub LoadToCombo(ByVal tableName As String, ByVal combo As Janus.Windows.GridEX.EditControls.MultiColumnCombo, ByVal fieldSelect As String, ByVal fieldShow As String, Optional ByVal fieldHide As String = "", Optional ByVal Condition As String = "")
        Dim dataset As New DataSet
        dataset = LoadToDataset(tableName, fieldSelect, Condition)
        If dataset Is Nothing Then Exit Sub
        Dim datatable As DataTable = dataset.Tables(0)
        With combo
            .DataSource = datatable
            .ValueMember = fieldShow
            ' Runs after DataSource is set so the drop-down columns exist before fieldHide looks
            ' one up by name.
            .DropDownList.RetrieveStructure()
            .DropDownList.ColumnHeaders = InheritableBoolean.False
            If fieldHide <> "" Then
                .DropDownList.Columns(fieldHide).Visible = False
            End If
            If .DropDownList.RecordCount > 0 Then
                .SelectedIndex = 0
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the combo item by item, with text from fieldShow and value from fieldValue. fieldShow
    ''' defaults to fieldSelect and fieldValue to fieldShow, so with both omitted fieldSelect must
    ''' be one column name. For example, fieldSelect "ID,Name", fieldShow "Name" and fieldValue "ID"
    ''' show names and carry IDs.
    ''' </summary>
    Public Sub LoadToCombo(ByVal tableName As String, ByVal combo As Janus.Windows.EditControls.UIComboBox, ByVal fieldSelect As String, Optional ByVal fieldShow As String = "", Optional ByVal fieldValue As String = "", Optional ByVal Condition As String = "")
        Dim dataset As New DataSet
        Dim datatable As DataTable
        Dim i As Integer
        If fieldShow = "" Then
            fieldShow = fieldSelect
        End If
        If fieldValue = "" Then
            fieldValue = fieldShow
        End If
        dataset = LoadToDataset(tableName, fieldSelect, Condition)
        If dataset Is Nothing Then Exit Sub
        datatable = dataset.Tables(0)
        ' Clearing first means repeated loads replace the items instead of appending duplicates.
        combo.Items.Clear()
        For i = 0 To datatable.Rows.Count - 1
            combo.Items.Add(datatable.Rows(i).Item(fieldShow), datatable.Rows(i).Item(fieldValue))
        Next
        If combo.Items.Count > 0 Then
            combo.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Joins the exception source, its message and the calling member's name on three lines
    ''' separated by vbCr.
    ''' </summary>
    Private Sub MyMsgBox(ByVal ex As Exception, ByVal Style As MsgBoxStyle, ByVal Member As String, Optional ByVal Title As String = "")
        Dim Message As String = ""
        Message = "Source: " & ex.Source & vbCr & "Description: " & ex.Message & vbCr & "Member: " & Member
        MsgBox(Message, Style, Title)
    End Sub
End Class
''' <summary>
''' One bound field: its column name, its value kept as text, its .NET type name, and the control it
''' is exchanged with.
''' </summary>
Public Class CField
    Public FieldName As String
    Public FieldValue As String
    Public FieldType As String
    ''' <summary>
    ''' Kept as Object so that, under Option Strict Off, ExchangeValue can read Text, Checked or
    ''' Value from any supported control through late binding.
    ''' </summary>
    Public RefControl As Object
    ''' <summary>
    ''' Reads the control into FieldValue, compares it with the previous value, then restores the
    ''' previous value. For example, stored "5" with the control showing "6" gives True, and
    ''' FieldValue stays "5".
    ''' </summary>
    Public ReadOnly Property HasChange() As Boolean
        Get
            Dim OldValue As String = FieldValue
            'Chuyen du lieu tu control vao FieldValue
            Control2FieldValue()
            HasChange = (FieldValue <> OldValue)
            FieldValue = OldValue
        End Get
    End Property
    Public Sub New()
        FieldName = ""
        FieldType = ""
        FieldValue = ""
        RefControl = Nothing
    End Sub
    Public Sub New(ByVal FieldName As String)
        Me.FieldName = FieldName
        FieldValue = ""
        FieldType = ""
        RefControl = Nothing
    End Sub
    Public Sub New(ByVal FieldName As String, ByVal FieldValue As String, ByVal FieldType As String)
        Me.FieldName = FieldName
        Me.FieldValue = FieldValue
        Me.FieldType = FieldType
        RefControl = Nothing
    End Sub
    Public Sub New(ByVal FieldName As String, ByVal FieldValue As String, ByVal FieldType As String, ByVal RefControl As Object)
        Me.FieldName = FieldName
        Me.FieldValue = FieldValue
        Me.FieldType = FieldType
        Me.RefControl = RefControl
    End Sub
    ''' <summary>
    ''' Resets the name and detaches the control as well, not just the value.
    ''' </summary>
    Public Sub Clear()
        FieldName = ""
        FieldType = ""
        FieldValue = ""
        RefControl = Nothing
    End Sub
    Public Sub FieldValue2Control()
        Me.ExchangeValue(False)
    End Sub
    Public Sub Control2FieldValue()
        Me.ExchangeValue(True)
    End Sub
    ''' <summary>
    ''' Each group of control types is tested in its own If; a Nothing RefControl or a control type
    ''' in no group leaves both the control and FieldValue untouched.
    ''' </summary>
    Private Sub ExchangeValue(ByVal type As Boolean)
        'Type True: Get value (Control->FieldValue)
        'Type False: Set value (FieldValue->Control)
        If IsNothing(RefControl) Then Exit Sub
        ' Text-based controls exchange their Text exactly as it is, with no trimming or
        ' conversion.
        If TypeOf RefControl Is TextBox Or TypeOf RefControl Is MaskedTextBox _
            Or TypeOf RefControl Is Janus.Windows.GridEX.EditControls.MaskedEditBox _
            Or TypeOf RefControl Is ComboBox _
            Or TypeOf RefControl Is Janus.Windows.GridEX.EditControls.EditBox _
            Or TypeOf RefControl Is Janus.Windows.GridEX.EditControls.MultiColumnCombo _
            Or TypeOf RefControl Is UIComboBox _
            Or TypeOf RefControl Is DistrictTaxAreaCode Then
            If type Then
                FieldValue = RefControl.Text
            Else
                RefControl.Text = FieldValue
            End If
        End If
        If TypeOf RefControl Is System.Windows.Forms.RadioButton _
        Or TypeOf RefControl Is System.Windows.Forms.CheckBox _
        Or TypeOf RefControl Is Janus.Windows.EditControls.UICheckBox _
        Or TypeOf RefControl Is Janus.Windows.EditControls.UIRadioButton Then
            If type Then
                ' Checked is stored as the text "True" or "False".
                FieldValue = RefControl.Checked
            Else
                ' An empty value counts as unchecked, and anything else must convert through CBool
                ' ("True" or "1" are accepted, "abc" throws). FieldValue itself is rewritten as
                ' "True" or "False".
                If FieldValue = "" Then
                    FieldValue = False
                Else
                    FieldValue = CBool(FieldValue)
                End If
                RefControl.Checked = FieldValue
            End If
        End If
        If TypeOf RefControl Is Janus.Windows.GridEX.EditControls.NumericEditBox Then
            If type Then
                FieldValue = RefControl.Value
            Else
                ' An empty value is written as "0", and FieldValue itself becomes "0".
                FieldValue = IIf(FieldValue = "", 0, FieldValue)
                RefControl.Text = FieldValue
            End If
        End If
        If TypeOf RefControl Is Janus.Windows.CalendarCombo.CalendarCombo Then
            If type Then
                ' The control's Value is stored as text through implicit conversion.
                FieldValue = RefControl.Value
            Else
                RefControl.Value = FieldValue
            End If
        End If
    End Sub
End Class
