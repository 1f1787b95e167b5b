''' <summary>
''' Empty Hard class; Form1's Button5 click handler calls Show on it.
''' </summary>
Public Class Hard

End Class
