''' <summary>
''' Loads the Projects table into the form's dataset when it opens; OK switches back to the Admin
''' form.
''' </summary>
Public Class MRP_Planning

    Private Sub MRP_Planning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProjectsTableAdapter.Fill(Me.Proj1SQLDataSet.Projects)

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Hiding rather than closing keeps this form and its loaded data alive.
        Me.Hide()
        Admin.Show()
    End Sub
End Class
