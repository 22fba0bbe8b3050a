Option Strict On
Option Explicit On 

Public Class MainEntry
    <STAThread()> _
    Public Shared Sub Main()
        Dim objAdmin As New Admin
        ' ShowDialog runs the message loop; Main returns once Admin closes.
        objAdmin.ShowDialog()
        objAdmin.Dispose()
        objAdmin = Nothing
    End Sub
End Class
