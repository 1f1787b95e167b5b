''' <summary>
''' Empty Average class; Form1's Button3 click handler calls Show on it.
''' </summary>
Public Class Average

End Class
