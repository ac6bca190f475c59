''' <summary>The e-filing session of the program; MGeneral holds one (oMitaLiaEfile).</summary>
Public Class MitaLiaEfile
End Class
