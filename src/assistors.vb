''' <summary>
''' A helper window that nothing opens; Form1's close box closes its default instance.
''' </summary>
Public Class assistors

End Class
