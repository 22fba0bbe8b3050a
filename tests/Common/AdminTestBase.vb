''' <summary>
''' Test helper: each test gets its own Admin screen, shown as the program shows it (loading with no
''' message), and a name of its own for the records it adds.
''' </summary>
Public MustInherit Class AdminTestBase(Of TAdmin As {Form, New})
    Implements IDisposable

    Protected ReadOnly objAdmin As New TAdmin
    Protected ReadOnly strName As String = "Test " & Guid.NewGuid.ToString("N").Substring(0, 8)

    Protected Sub New()
        Assert.Empty(DialogsShownBy(Sub() objAdmin.Show()))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        objAdmin.Dispose()
    End Sub
End Class
