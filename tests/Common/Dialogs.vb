Imports System.Reflection

''' <summary>
''' Test helper: runs an action of the program and closes each modal dialog that it shows
''' (message boxes, About, Login) with the given answer, keeping the dialog's text: a message
''' box's message, or else the form's caption.
''' </summary>
Public Module Dialogs
    Private ReadOnly Shown As New List(Of String)
    Private WithEvents Closer As New Timer With {.Interval = 50}
    Private Answer As DialogResult

    Public Function DialogsShownBy(ByVal Action As Action, Optional ByVal Answer As DialogResult = DialogResult.Cancel) As List(Of String)
        Shown.Clear()
        Dialogs.Answer = Answer
        Closer.Start()
        Try
            Action()
        Finally
            Closer.Stop()
        End Try
        Return New List(Of String)(Shown)
    End Function

    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        For Each objForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If objForm.Modal Then
                Dim objText As FieldInfo = objForm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Shown.Add(If(objText Is Nothing, objForm.Text, CStr(objText.GetValue(objForm))))
                objForm.DialogResult = Answer
            End If
        Next
    End Sub
End Module
