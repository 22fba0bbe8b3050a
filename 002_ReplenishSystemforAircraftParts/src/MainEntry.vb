''' <summary>
''' Starts the application by running the Login form's default instance.
''' </summary>
Public Class MainEntry

    Public Shared Sub Main()
        Application.Run(Login)
    End Sub
End Class
