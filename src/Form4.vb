''' <summary>
''' Shown by Form1 in place of the lock screen when the copy is not registered.
''' </summary>
Public Class Form4

End Class
