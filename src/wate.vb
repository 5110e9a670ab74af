''' <summary>
''' Declares the class wate with no members or behaviour of its own.
''' </summary>
Public Class wate

End Class
