''' <summary>
''' The Replenish System's Login, the program's start, checking the Users table.
''' </summary>
Public Class LoginTests
    Implements IDisposable

    ''' <summary>
    ''' These are the program's own My.Forms instances, the ones its code shows and hides, so the
    ''' Visible checks see the screens the program switches between.
    ''' </summary>
    Private ReadOnly objLogin As Login = DefaultInstance(Of Login)()
    Private ReadOnly objAdmin As Admin = DefaultInstance(Of Admin)()

    ''' <summary>
    ''' Disposing them makes the next access create fresh instances, so each test starts from new
    ''' forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        objLogin.Dispose()
        objAdmin.Dispose()
    End Sub

    <Fact> Public Sub WrongPasswordShowsTheMessageAndLoginStaysUp()
        ' The stored password goes through Login.HashPassword, so only the typed password differs
        ' from a correct login.
        Scalar("INSERT INTO Users VALUES (?, 'mechanic', ?, 'A', 'B', NOW())", Guid.NewGuid, Login.HashPassword("right"))
        objLogin.Show()
        objLogin.txtLoginName.Text = "mechanic"
        objLogin.txtLoginPassword.Text = "wrong"
        Assert.Equal(New String() {"You have not entered the correct password."}, DialogsShownBy(Sub() objLogin.btnOK.PerformClick()).ToArray())
        Assert.True(objLogin.Visible)
        Assert.False(objAdmin.Visible)
    End Sub

    <Fact> Public Sub AUserAddedOnTheUsersScreenLogsInAndReachesAdmin()
        Dim strLogin As String = "pilot" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Assert.Empty(DialogsShownBy(Sub() objAdmin.Show()))
        objAdmin.UsersToolStripMenuItem.PerformClick()
        objAdmin.txtLogin.Text = strLogin
        objAdmin.txtPassword.Text = "rudder"
        objAdmin.txtFirstName.Text = "Amelia"
        objAdmin.txtLastName.Text = "Earhart"
        Run(objAdmin.AddToolStripButton)
        ' Hiding Admin first means that its Visible below can only come from the login showing it.
        objAdmin.Hide()

        objLogin.Show()
        objLogin.txtLoginName.Text = strLogin
        objLogin.txtLoginPassword.Text = "rudder"
        Assert.Empty(DialogsShownBy(Sub() objLogin.btnOK.PerformClick()))
        Assert.False(objLogin.Visible)
        Assert.True(objAdmin.Visible)
    End Sub

    <Fact> Public Sub TheProgramStartsAtLoginAndCancelEndsIt()
        Dim strShown As String = Nothing
        Using objTimer As New Timer With {.Interval = 50}
            ' Main blocks in its message loop, so this tick runs inside it: it records the
            ' captions of the visible forms, then presses Cancel so that Main returns.
            AddHandler objTimer.Tick, Sub()
                                          objTimer.Stop()
                                          strShown = String.Join(",", Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Text))
                                          DefaultInstance(Of Login)().btnCancel.PerformClick()
                                      End Sub
            objTimer.Start()
            MainEntry.Main()
        End Using
        Assert.Equal("Replenish System Login", strShown)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
