''' <summary>
''' The dialog that Help > About shows: the program's title, version and description, and an OK
''' button that closes it.
''' </summary>
Public Class About
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblInfo As New Label
    Friend WithEvents btnOK As New Button

    Public Sub New()
        Me.Text = "About " & My.Application.Info.Title
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(320, 130)
        lblInfo.SetBounds(12, 12, 296, 72)
        lblInfo.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString & _
            vbCrLf & vbCrLf & My.Application.Info.Description
        btnOK.SetBounds(233, 95, 75, 23)
        btnOK.Text = "OK"
        btnOK.DialogResult = DialogResult.OK
        Me.AcceptButton = btnOK
        Me.Controls.Add(lblInfo)
        Me.Controls.Add(btnOK)
    End Sub
End Class
