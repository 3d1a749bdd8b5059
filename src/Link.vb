''' <summary>
''' Declares the Link class with an empty body and no members.
''' </summary>
Public Class Link

End Class
