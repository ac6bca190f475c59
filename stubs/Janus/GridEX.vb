' Stand-in for the Janus WinForms controls (Janus.Windows.GridEX) on the standard WinForms
' DataGridView: only the members the program uses or sets.
Imports System.ComponentModel

Namespace Janus.Windows.GridEX
    Public Enum BorderStyle
        [Default]
        None
        Sunken
    End Enum

    Public Enum ButtonAppearance
        [Default]
        Regular
    End Enum

    Public Enum HideSelection
        [Default]
        Highlight
    End Enum

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum TriState
        Empty
        [True]
        [False]
    End Enum

    Public Enum TextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
        VS2005
    End Enum

    Public Enum EditType
        NoEdit
        TextBox
        Combo
    End Enum

    Public Enum NumericEditMode
        WhileTyping
        Dollars
    End Enum

    Public Enum NumericEditValueType
        [Integer]
        [Double]
        Currency
        Dollars
    End Enum

    ''' <summary>A saved grid layout; the stand-in keeps the string only.</summary>
    Public Class GridEXLayout
        Public Property LayoutString As String
    End Class

    ''' <summary>The values a column offers, filled from a view.</summary>
    Public Class GridEXValueListItemCollection
        Inherits List(Of Object)

        Public Sub PopulateValueList(ByVal view As DataView, ByVal fieldName As String)
            Clear()
            For Each row As DataRowView In view
                Add(row(fieldName))
            Next
        End Sub
    End Class

    Public Class GridEXColumn
        Public ReadOnly Property Key As String
        Public Property HasValueList As Boolean
        Public Property EditType As EditType
        Public ReadOnly Property ValueList As New GridEXValueListItemCollection
        Friend GridColumn As DataGridViewColumn
        Private mVisible As Boolean = True

        Friend Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If GridColumn IsNot Nothing Then GridColumn.Visible = value
            End Set
        End Property
    End Class

    ''' <summary>The columns of a grid, by index or by key.</summary>
    Public Class GridEXColumnCollection
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, GridEXColumn)

        Protected Overrides Function GetKeyForItem(ByVal item As GridEXColumn) As String
            Return item.Key
        End Function

        Friend Sub Load(ByVal table As DataTable, ByVal grid As DataGridView)
            Clear()
            If table Is Nothing Then Return
            For Each col As DataColumn In table.Columns
                Dim column As New GridEXColumn(col.ColumnName)
                If grid IsNot Nothing AndAlso grid.Columns.Contains(col.ColumnName) Then column.GridColumn = grid.Columns(col.ColumnName)
                Add(column)
            Next
        End Sub
    End Class

    Public Class GridEXTable
        Public ReadOnly Property Columns As New GridEXColumnCollection
    End Class

    ''' <summary>A grid of the rows of one table of a data set.</summary>
    Public Class GridEX
        Inherits DataGridView
        ''' <summary>
        ''' The style is only stored: the grid keeps the plain DataGridView look, whereas Janus
        ''' GridEX redraws itself in the visual style chosen.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        Public Property DesignTimeLayout As GridEXLayout
        ''' <summary>
        ''' Only stored: this stub never draws a group-by box, whereas in Janus GridEX this property
        ''' shows or hides the box above the headers that users drag columns into to group rows.
        ''' </summary>
        Public Property GroupByBoxVisible As Boolean
        Public Property HideSelection As HideSelection
        ''' <summary>
        ''' Only stored: the grid keeps DataGridView's own border, whereas Janus GridEX draws the
        ''' border style set here; EditBox below maps its BorderStyle onto the base control instead.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyle
        Public ReadOnly Property RootTable As New GridEXTable
        Private mAllowEdit As InheritableBoolean

        Public Sub New()
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            Me.ReadOnly = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersVisible = False
        End Sub

        Public Property AllowEdit As InheritableBoolean
            Get
                Return mAllowEdit
            End Get
            Set(ByVal value As InheritableBoolean)
                mAllowEdit = value
                Me.ReadOnly = (value <> InheritableBoolean.True)
            End Set
        End Property

        ''' <summary>Shows the rows of the table named; Nothing leaves the grid empty.</summary>
        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            Dim table As DataTable = Nothing
            If TypeOf dataSource Is DataSet AndAlso DirectCast(dataSource, DataSet).Tables.Contains(dataMember) Then
                table = DirectCast(dataSource, DataSet).Tables(dataMember)
            ElseIf TypeOf dataSource Is DataTable Then
                table = DirectCast(dataSource, DataTable)
            End If
            Me.DataSource = table
            RootTable.Columns.Load(table, Me)
            ClearSelection()
            If Rows.Count > 0 Then CurrentCell = Rows(0).Cells(FirstVisibleColumnIndex())
            OnSelectionChanged(EventArgs.Empty)
        End Sub

        Private Function FirstVisibleColumnIndex() As Integer
            For Each col As DataGridViewColumn In Columns
                If col.Visible Then Return col.Index
            Next
            Return 0
        End Function

        ''' <summary>The index of the current row, -1 when there is none.</summary>
        Public ReadOnly Property Row As Integer
            Get
                If CurrentRow Is Nothing OrElse Rows.Count = 0 Then Return -1
                Return CurrentRow.Index
            End Get
        End Property

        ''' <summary>The value of a column in the current row.</summary>
        Public Function GetValue(ByVal column As String) As Object
            If Row < 0 Then Return Nothing
            Return DirectCast(CurrentRow.DataBoundItem, DataRowView)(column)
        End Function
    End Class
End Namespace

Namespace Janus.Windows.GridEX.EditControls
    Public Class EditBoxControlStyle
        Public Property ButtonAppearance As Janus.Windows.GridEX.ButtonAppearance
    End Class

    ''' <summary>A text box.</summary>
    Public Class EditBox
        Inherits TextBox
        ''' <summary>
        ''' Only stored: the box keeps the plain TextBox look, whereas the Janus edit controls
        ''' redraw themselves in the visual style chosen.
        ''' </summary>
        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle
        Public ReadOnly Property ControlStyle As New EditBoxControlStyle
        Private mBorderStyle As Janus.Windows.GridEX.BorderStyle
        Private mTextAlignment As Janus.Windows.GridEX.TextAlignment

        Public Shadows Property BorderStyle As Janus.Windows.GridEX.BorderStyle
            Get
                Return mBorderStyle
            End Get
            Set(ByVal value As Janus.Windows.GridEX.BorderStyle)
                mBorderStyle = value
                MyBase.BorderStyle = If(value = Janus.Windows.GridEX.BorderStyle.None, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.Fixed3D)
            End Set
        End Property

        Public Property TextAlignment As Janus.Windows.GridEX.TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(ByVal value As Janus.Windows.GridEX.TextAlignment)
                mTextAlignment = value
                TextAlign = If(value = Janus.Windows.GridEX.TextAlignment.Far, HorizontalAlignment.Right, _
                    If(value = Janus.Windows.GridEX.TextAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
            End Set
        End Property
    End Class

    ''' <summary>A text box for masked input; the stand-in keeps the mask and takes the text as typed.</summary>
    Public Class MaskedEditBox
        Inherits EditBox
        Public Property Mask As String
        Public Property PromptChar As Char = "_"c
        Public Property IncludeLiterals As Boolean = True
    End Class

    ''' <summary>A text box that holds a number: Value is an Integer or, for money, a Decimal.</summary>
    Public Class NumericEditBox
        Inherits EditBox
        Public Property EditMode As Janus.Windows.GridEX.NumericEditMode
        Public Property AllowParentheses As Janus.Windows.GridEX.TriState
        Public Event ValueChanged As EventHandler
        Private mValueType As Janus.Windows.GridEX.NumericEditValueType
        Private mValue As Object = 0
        Private mSettingText As Boolean

        Public Property ValueType As Janus.Windows.GridEX.NumericEditValueType
            Get
                Return mValueType
            End Get
            Set(ByVal value As Janus.Windows.GridEX.NumericEditValueType)
                mValueType = value
                mValue = ToValueType(mValue)
            End Set
        End Property

        Public Property Value As Object
            Get
                Return mValue
            End Get
            Set(ByVal value As Object)
                Dim newValue As Object = ToValueType(value)
                mSettingText = True
                Text = Convert.ToString(newValue, Globalization.CultureInfo.InvariantCulture)
                mSettingText = False
                SetValue(newValue)
            End Set
        End Property

        Private Function ToValueType(ByVal value As Object) As Object
            Dim number As Decimal = 0D
            If value IsNot Nothing AndAlso Not IsDBNull(value) Then
                Dim text As String = Convert.ToString(value, Globalization.CultureInfo.InvariantCulture).Trim()
                Dim negative As Boolean = text.StartsWith("(") AndAlso text.EndsWith(")")
                text = text.Trim("("c, ")"c).Replace("$", "")
                If Not Decimal.TryParse(text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, number) Then number = 0D
                If negative Then number = -number
            End If
            If mValueType = Janus.Windows.GridEX.NumericEditValueType.Integer Then Return CInt(Math.Round(number))
            If mValueType = Janus.Windows.GridEX.NumericEditValueType.Double Then Return CDbl(number)
            Return number
        End Function

        Private Sub SetValue(ByVal newValue As Object)
            If Object.Equals(newValue, mValue) Then Return
            mValue = newValue
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not mSettingText Then SetValue(ToValueType(Text))
        End Sub
    End Class

    ''' <summary>The drop-down list of a MultiColumnCombo: the columns and rows of its data.</summary>
    Public Class MultiColumnComboDropDownList
        Public Property ColumnHeaders As Janus.Windows.GridEX.InheritableBoolean
        Public ReadOnly Property Columns As New Janus.Windows.GridEX.GridEXColumnCollection
        Private ReadOnly mCombo As MultiColumnCombo

        Friend Sub New(ByVal combo As MultiColumnCombo)
            mCombo = combo
        End Sub

        Public Sub RetrieveStructure()
            Columns.Load(TryCast(mCombo.DataSource, DataTable), Nothing)
        End Sub

        Public ReadOnly Property RecordCount As Integer
            Get
                Return mCombo.Items.Count
            End Get
        End Property
    End Class

    ''' <summary>A combo over the rows of a table, showing ValueMember; a read-only one only raises
    ''' ButtonClick when its button is pressed.</summary>
    Public Class MultiColumnCombo
        Inherits ComboBox
        Implements ISupportInitialize
        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle
        Public Property DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property DropDownList As MultiColumnComboDropDownList
        Public Event ButtonClick As EventHandler

        Public Sub New()
            DropDownList = New MultiColumnComboDropDownList(Me)
        End Sub

        Public Shadows Property ValueMember As String
            Get
                Return MyBase.ValueMember
            End Get
            Set(ByVal value As String)
                DisplayMember = value
                MyBase.ValueMember = value
            End Set
        End Property

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            MyBase.OnDropDown(e)
            If [ReadOnly] Then
                BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
                RaiseEvent ButtonClick(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If [ReadOnly] Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
