' Stand-in for the Janus WinForms controls: the look-only enums of Janus.Windows.UI.
Namespace Janus.Windows.UI
    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
        Blue
    End Enum

    Public Enum Appearance
        Normal
        FlatBorderless
        Office2007
    End Enum
End Namespace

Namespace Janus.Windows.UI.Dock
    Public Enum PanelVisualStyle
        Standard
        Office2003
        Office2007
    End Enum
End Namespace

Namespace Janus.Windows.CalendarCombo
    ''' <summary>Stand-in for the Janus calendar combo: a date picker whose Value is the date.</summary>
    Public Class CalendarCombo
        Inherits DateTimePicker
    End Class
End Namespace
