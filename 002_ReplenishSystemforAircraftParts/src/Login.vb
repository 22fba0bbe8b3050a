Imports System.Data.OleDb

Public Class Login

    ''' <summary>
    ''' Reads the stored hash for the trimmed login name and checks the trimmed password against it.
    ''' On a match the form hides and Admin opens; otherwise a message is shown.
    ''' </summary>
    Sub login()
        Dim strLoginName As String = txtLoginName.Text.Trim()
        Dim strLoginPassword As String = txtLoginPassword.Text.Trim()
        Dim myCon As New MySqlConnection(WDABase.ConnectionString)
        Dim myCmd As New MySqlCommand("SELECT Password FROM Users WHERE Login = @Login", myCon)
        With myCmd.Parameters
            .AddWithValue("@Login", strLoginName)
        End With
        ' Stays False on any failure, so an unknown login, a wrong password or an exception never
        ' opens Admin.
        Dim ok As Boolean = False
        Try
            myCon.Open()
            Dim myReader As MySqlDataReader = myCmd.ExecuteReader()
            ' Stops at the first row whose hash matches. If no row has that login, the loop never
            ' runs and the wrong-password message appears.
            While Not ok AndAlso myReader.Read()
                ok = VerifyPassword(strLoginPassword, myReader.GetString(0))
            End While
            If Not ok Then
                MsgBox("You have not entered the correct password.")
            End If
        Catch excError As Exception
            MsgBox(excError.Message)
        Finally
            myCmd.Dispose()
            myCon.Dispose()
        End Try
        ' Runs only after the command and connection are disposed, so Admin opens once the
        ' database work is finished.
        If ok Then
            Me.Hide()
            Admin.Show()
        End If
    End Sub

    'Passwords are stored as a salted PBKDF2 (SHA-256) hash: Base64 of the 16-byte salt and the 32-byte hash
    Const intSaltSize As Integer = 16
    ''' <summary>
    ''' A 16-byte salt plus a 32-byte hash gives 48 bytes, which Base64 encodes as 64 characters.
    ''' </summary>
    Const intHashSize As Integer = 32
    Const intHashRounds As Integer = 100000

    ''' <summary>
    ''' Rfc2898DeriveBytes makes a fresh random salt on each call, so hashing the same password
    ''' twice gives different strings.
    ''' </summary>
    Shared Function HashPassword(ByVal strPassword As String) As String
        Using objKey As New Rfc2898DeriveBytes(strPassword, intSaltSize, intHashRounds, HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(objKey.Salt.Concat(objKey.GetBytes(intHashSize)).ToArray())
        End Using
    End Function

    Shared Function VerifyPassword(ByVal strPassword As String, ByVal strStored As String) As Boolean
        ' A stored value that is not valid Base64 throws here, and login shows that error message.
        Dim bytStored() As Byte = Convert.FromBase64String(strStored)
        ' Uses the first 16 stored bytes as the salt, with the same rounds and SHA-256, so it
        ' repeats what HashPassword derived.
        Using objKey As New Rfc2898DeriveBytes(strPassword, bytStored.Take(intSaltSize).ToArray(), intHashRounds, HashAlgorithmName.SHA256)
            ' Returns False if the stored value does not hold exactly 32 hash bytes after the
            ' salt.
            Return objKey.GetBytes(intHashSize).SequenceEqual(bytStored.Skip(intSaltSize))
        End Using
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        login()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Application.Exit()
    End Sub
End Class
