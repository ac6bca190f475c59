Imports System.Data.OleDb

''' <summary>
''' The tables behind the forms. A control whose Tag is "TABLE-FIELD" binds field FIELD of table
''' TABLE; each container keeps its own tables. The columns of a table that no control shows are
''' fields too (all but the table's own key TABLE_ID, which the database numbers).
''' </summary>
Public Class CDBTables
    Private ReadOnly mTables As New Dictionary(Of Control, Dictionary(Of String, CTable))

    ''' <summary>Registers the tables of every bound control in the container.</summary>
    Public Sub GetControls(ByVal frm As Control)
        For Each ctrl As Control In BoundControls(frm)
            Tables(frm, CStr(ctrl.Tag).Split("-"c)(0))
        Next
    End Sub

    Public Function Tables(ByVal ContainerControl As Control, ByVal TableName As String) As CTable
        If Not mTables.ContainsKey(ContainerControl) Then
            mTables(ContainerControl) = New Dictionary(Of String, CTable)(StringComparer.OrdinalIgnoreCase)
        End If
        If Not mTables(ContainerControl).ContainsKey(TableName) Then
            mTables(ContainerControl)(TableName) = NewTable(ContainerControl, TableName)
        End If
        Return mTables(ContainerControl)(TableName)
    End Function

    Public Sub GetControlsValue(ByVal oTable As CTable)
        For Each oField As CField In oTable.Fields
            oField.Control2FieldValue()
        Next
    End Sub

    Public Sub SetControlsValue(ByVal oTable As CTable)
        For Each oField As CField In oTable.Fields
            oField.FieldValue2Control()
        Next
    End Sub

    Private Function NewTable(ByVal ContainerControl As Control, ByVal TableName As String) As CTable
        Dim oTable As New CTable(TableName)
        For Each ctrl As Control In BoundControls(ContainerControl)
            Dim aTag() As String = CStr(ctrl.Tag).Split(New Char() {"-"c}, 2)
            If String.Equals(aTag(0), TableName, StringComparison.OrdinalIgnoreCase) Then
                oTable.Fields.Add(New CField(aTag(1), "", "", ctrl))
            End If
        Next
        For Each sColumn As String In ColumnsOf(TableName)
            If Not String.Equals(sColumn, TableName & "_ID", StringComparison.OrdinalIgnoreCase) _
                AndAlso oTable(sColumn) Is Nothing Then
                oTable.Fields.Add(New CField(sColumn))
            End If
        Next
        Return oTable
    End Function

    ''' <summary>
    ''' Searches into containers, except one tagged "Exclude" and a bound control itself.
    ''' </summary>
    Private Function BoundControls(ByVal ContainerControl As Control) As List(Of Control)
        Dim oList As New List(Of Control)
        For Each ctrl As Control In ContainerControl.Controls
            Dim sTag As String = TryCast(ctrl.Tag, String)
            If sTag = "Exclude" Then Continue For
            If sTag IsNot Nothing AndAlso sTag.Contains("-") Then
                oList.Add(ctrl)
            Else
                oList.AddRange(BoundControls(ctrl))
            End If
        Next
        Return oList
    End Function

    Private Function ColumnsOf(ByVal TableName As String) As List(Of String)
        Dim oColumns As New List(Of String)
        Dim oTools As CDBTools = TryCast(Me, CDBTools)
        If oTools Is Nothing OrElse oTools.Connection.State <> ConnectionState.Open Then Return oColumns
        Dim oDataSet As New DataSet
        Try
            Call New OleDbDataAdapter("select * from " & TableName & " where 1=0", oTools.Connection).Fill(oDataSet, TableName)
        Catch ex As Exception
            Return oColumns
        End Try
        For Each oColumn As DataColumn In oDataSet.Tables(TableName).Columns
            oColumns.Add(oColumn.ColumnName)
        Next
        Return oColumns
    End Function
End Class

''' <summary>A table's fields, in order, and by name through the default property.</summary>
Public Class CTable
    Public ReadOnly TableName As String
    Public ReadOnly Fields As New List(Of CField)

    Public Sub New(ByVal TableName As String)
        Me.TableName = TableName
    End Sub

    Default Public ReadOnly Property Item(ByVal FieldName As String) As CField
        Get
            For Each oField As CField In Fields
                If String.Equals(oField.FieldName, FieldName, StringComparison.OrdinalIgnoreCase) Then Return oField
            Next
            Return Nothing
        End Get
    End Property

    ''' <summary>Gives every field the value and shows it in its control.</summary>
    Public Sub ResetValueOfControl(ByVal Value As String)
        For Each oField As CField In Fields
            oField.FieldValue = Value
            oField.FieldValue2Control()
        Next
    End Sub
End Class
