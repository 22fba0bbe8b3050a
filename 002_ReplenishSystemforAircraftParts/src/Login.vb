Imports System.Data.OleDb

Public Class Login
    Dim conn As New MySqlConnection(WDABase.ConnectionString)

    Sub login()
        Dim txtName As String = txtLoginName.Text.Trim()
        Dim txtPwd As String = txtLoginPassword.Text.Trim()
        Dim myCon As New MySqlConnection(conn.ConnectionString)
        Dim myCmd As New MySqlCommand("SELECT COUNT(*) FROM Users WHERE Login = @Login AND Password = @Password", myCon)
        With myCmd.Parameters
            .AddWithValue("@Login", txtName)
            .AddWithValue("@Password", txtPwd)
        End With
        myCon.Open()
        Dim ok As Boolean = False
        If CInt(myCmd.ExecuteScalar()) = 0 Then
            MsgBox("You have not entered the correct password.")
        Else
            ok = True
        End If
        myCon.Close()
        If ok Then
            Me.Hide()
            Admin.Show()
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        login()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Application.Exit()
    End Sub
End Class
