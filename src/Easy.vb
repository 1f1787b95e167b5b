''' <summary>
''' Empty Easy class; Form1's Button2 click handler calls Show on it.
''' </summary>
Public Class Easy

End Class
