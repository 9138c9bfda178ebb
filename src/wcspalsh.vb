''' <summary>
''' Declares a class that adds no members or behaviour of its own.
''' </summary>
Public Class wcspalsh

End Class
