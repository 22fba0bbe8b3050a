Option Strict On
Option Explicit On 

Public Class MainEntry
    <STAThread()> _
    Public Shared Sub Main()
        ' Login is modal: OK goes on to Admin, Cancel ends the program.
        Using objLogin As New Login
            If objLogin.ShowDialog() <> DialogResult.OK Then Return
        End Using
        Dim objAdmin As New Admin
        ' ShowDialog runs the message loop; Main returns once Admin closes.
        objAdmin.ShowDialog()
        objAdmin.Dispose()
        objAdmin = Nothing
    End Sub
End Class
