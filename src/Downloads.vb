''' <summary>
''' Empty Downloads class; Form1's Button6 click handler calls Show on it.
''' </summary>
Public Class Downloads

End Class
