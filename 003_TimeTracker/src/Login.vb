''' <summary>
''' Declares the Login class, with an empty body and no members.
''' </summary>
Public Class Login

End Class
