Public Class MainEntry

    Public Shared Sub Main()
        Dim f As New Admin
        f.ShowDialog()
        f.Dispose()
        f = Nothing
    End Sub
End Class
