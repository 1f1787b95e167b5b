''' <summary>
''' Empty Advanced class; Form1's Button4 click handler calls Show on it.
''' </summary>
Public Class Advanced

End Class
