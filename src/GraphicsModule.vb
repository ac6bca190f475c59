' Module-level public fields hold two width, height and depth sets, both defaulting to 1024x768 at
' 32, plus an adapter byte and a change flag.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Module GraphicsModule
    'Graphics Settings
    'CSharpXNA ScreenRes
    Public XNAGraphicsAdapaterBytePub As Byte = 0
    Public ScreenResWidthPub As UInt16 = 1024
    Public ScreenResHeightPub As UInt16 = 768
    Public ScreenResDepthPub As UInt16 = 32

    'Desktop Screen Res
    Public OldResWidthPub As UInt16 = 1024
    Public OldResHeightPub As UInt16 = 768
    Public OldResDepthPub As UInt16 = 32



    'Other
    Public ResolutionChanged As Boolean = False

End Module
