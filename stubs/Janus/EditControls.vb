' Stand-in for the Janus WinForms controls (Janus.Windows.EditControls) on the standard WinForms
' controls: only the members the program uses or sets.
Imports System.ComponentModel

Namespace Janus.Windows.EditControls
    Public Enum BackgroundStyle
        [Default]
        Panel
        Panel3D
    End Enum

    Public Enum ButtonStyle
        [Default]
        ImageAndText
    End Enum

    Public Enum ComboStyle
        Combo
        DropDownList
    End Enum

    Public Enum FrameStyle
        [Default]
        None
        NoCaption
    End Enum

    Public Enum TextAlignment
        Near
        Center
        Far
    End Enum

    Public Class UIButton
        Inherits Button
        ''' <summary>
        ''' VisualStyle is only stored in this stub, as it is on the other controls here. Nothing
        ''' reads it, so it does not change how the control is drawn, unlike the Janus controls,
        ''' where it picks the drawing style.
        ''' </summary>
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Public Shadows Property Appearance As Janus.Windows.UI.Appearance
        Public Property ShowFocusRectangle As Boolean = True
        Public Property HighlightActiveButton As Boolean = True
        Public Property FlatBorderColor As Color
        Public Property ButtonStyle As ButtonStyle
        Private mIcon As Icon

        Public Property Icon As Icon
            Get
                Return mIcon
            End Get
            Set(ByVal value As Icon)
                mIcon = value
                Image = If(value Is Nothing, Nothing, value.ToBitmap())
                ImageAlign = ContentAlignment.MiddleLeft
            End Set
        End Property
    End Class

    Public Class UICheckBox
        Inherits CheckBox
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Public Property ShowFocusRectangle As Boolean = True
    End Class

    Public Class UIRadioButton
        Inherits RadioButton
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle
        Public Property BackgroundStyle As BackgroundStyle
        Public Property TextOffset As Integer
        Public Property TextAlignment As TextAlignment
        Private mFrameStyle As FrameStyle

        Public Property FrameStyle As FrameStyle
            Get
                Return mFrameStyle
            End Get
            Set(ByVal value As FrameStyle)
                mFrameStyle = value
                FlatStyle = If(value = FrameStyle.None, FlatStyle.Flat, FlatStyle.Standard)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UIProgressBar
        Inherits ProgressBar
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    ''' <summary>An item of a UIComboBox: the text shown and the value behind it.</summary>
    Public Class UIComboBoxItem
        Public Property Text As String = ""
        Public Property Value As Object
        Public Property IsSeparator As Boolean
        Public ReadOnly Property FormatStyle As New UIComboBoxItemFormatStyle

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String, ByVal value As Object)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class UIComboBoxItemFormatStyle
        Public Property Alpha As Integer
    End Class

    ''' <summary>The items of a UIComboBox, kept in the WinForms combo's own list.</summary>
    Public Class UIComboBoxItemCollection
        Private ReadOnly mCombo As ComboBox

        Friend Sub New(ByVal combo As ComboBox)
            mCombo = combo
        End Sub

        Public Function Add(ByVal text As Object, ByVal value As Object) As UIComboBoxItem
            Dim item As New UIComboBoxItem(Convert.ToString(text), value)
            mCombo.Items.Add(item)
            Return item
        End Function

        Public Sub AddRange(ByVal items() As UIComboBoxItem)
            mCombo.Items.AddRange(items)
        End Sub

        Public Sub Clear()
            mCombo.Items.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mCombo.Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UIComboBoxItem
            Get
                Return DirectCast(mCombo.Items(index), UIComboBoxItem)
            End Get
        End Property
    End Class

    Public Class UIComboBox
        Inherits ComboBox
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Private ReadOnly mItems As UIComboBoxItemCollection
        Private mLastText As String = ""

        Public Sub New()
            mItems = New UIComboBoxItemCollection(Me)
        End Sub

        ''' <summary>Picking an item changes the text, so it raises TextChanged as typing does.</summary>
        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Text <> mLastText Then OnTextChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            mLastText = Text
            MyBase.OnTextChanged(e)
        End Sub

        Public Shadows ReadOnly Property Items As UIComboBoxItemCollection
            Get
                Return mItems
            End Get
        End Property

        Public Property ComboStyle As ComboStyle
            Get
                Return If(DropDownStyle = ComboBoxStyle.DropDownList, ComboStyle.DropDownList, ComboStyle.Combo)
            End Get
            Set(ByVal value As ComboStyle)
                DropDownStyle = If(value = ComboStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property
    End Class
End Namespace
