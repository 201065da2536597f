''' <summary>
''' Declares the class with an empty body and no members.
''' </summary>
Public Class register

End Class
