' Handles the admin form's menu and toolbar commands and the project and group records they act
' on. Add, update and delete each branch on strActiveScreen, build a WDABase command for a stored
' procedure, run it, and treat zero affected rows as failure. On success they blank the entry
' fields and reload the list for that screen. Clicking a list row loads that record into the text
' boxes using the ID kept in the item's Tag, and update and delete later read that ID back from
' its box. Every database step catches exceptions and shows them in a message box titled with
' strAppTitle instead of letting them escape.
Option Explicit On 

Partial Public Class Admin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level counter that LoadGroups uses as its row index.
    ''' </summary>
    Private intIndex As Integer
    ''' <summary>
    ''' Row count returned by the last ExecuteNonQuery; zero makes the action throw its failure
    ''' message.
    ''' </summary>
    Private intRowsAffected As Integer
    ''' <summary>
    ''' Chooses which branch the add, update and delete actions take; they compare it with
    ''' "Projects", "Groups" and "Users".
    ''' </summary>
    Private strActiveScreen As String
    ''' <summary>
    ''' Caption for each error message box in this file.
    ''' </summary>
    Private strAppTitle As String
    ''' <summary>
    ''' Holds the latest groups DataSet; it stays referenced because the user-group combo box is
    ''' bound to its "Groups" table.
    ''' </summary>
    Private objGroupsDS As DataSet

    Friend WithEvents ToolStripStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents imlNavigation As System.Windows.Forms.ImageList

    Private Sub UsersToolStripMenuItem_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles UsersToolStripMenuItem.Click

        Navigate("pnlNavUsers")
        pnlNavUsers.BackgroundImage = imlNavigation.Images(0)

    End Sub

    Private Sub AddToolStripMenuItem_Click( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click

        ActionAdd()

    End Sub

    Private Sub UpdateToolStripMenuItem_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click

        ActionUpdate()

    End Sub

    Private Sub DeleteToolStripMenuItem_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click

        ActionDelete()

    End Sub

    Private Sub AboutToolStripMenuItem_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles aboutToolStripMenuItem.Click

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly once the user dismisses it.
        With New About
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    Private Sub newToolStripButton_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles newToolStripButton.Click

        FileNew()

    End Sub

    Private Sub cutToolStripButton_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cutToolStripButton.Click

        EditCut()

    End Sub

    Private Sub copyToolStripButton_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles copyToolStripButton.Click

        EditCopy()

    End Sub

    Private Sub pasteToolStripButton_Click _
    (ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles pasteToolStripButton.Click

        EditPaste()

    End Sub

    Private Sub UndoToolStripButton_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles UndoToolStripButton.Click

        EditUndo()

    End Sub

    ''' <summary>
    ''' Toolbar buttons and menu items call the same action methods, so a change to an action
    ''' applies to both.
    ''' </summary>
    Private Sub AddToolStripButton_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles AddToolStripButton.Click

        ActionAdd()

    End Sub

    Private Sub UpdateToolStripButton_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles UpdateToolStripButton.Click

        ActionUpdate()

    End Sub

    Private Sub DeleteToolStripButton_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click

        ActionDelete()

    End Sub

    ''' <summary>
    ''' Inserts a new record for the active screen, with a freshly generated GUID as its key.
    ''' </summary>
    Private Sub ActionAdd()

        Using objWDA As New WDABase
            Try
                Select Case strActiveScreen
                    Case "Projects"
                        objWDA.SQL = "usp_InsertProject"
                        objWDA.InitializeCommand()
                        objWDA.AddParameter("@PartID", OleDb.OleDbType.Guid, 16, Guid.NewGuid)
                        objWDA.AddParameter("@PartName", OleDb.OleDbType.VarChar, 50, txtProjectName.Text)
                        ' The size passed is the text's own length, so a 120-character description
                        ' is sent with size 120 and an empty one with size 0.
                        objWDA.AddParameter("@PartDescription", OleDb.OleDbType.LongVarChar, txtProjectDescription.Text.Length, txtProjectDescription.Text)
                        ' CByte accepts only whole values from 0 to 255: "12" becomes 12, while an
                        ' empty box or "300" throws before the command runs and ends in the
                        ' message box.
                        objWDA.AddParameter("@SequenceNumber", OleDb.OleDbType.UnsignedTinyInt, 1, CByte(txtSequenceNumber.Text))
                        objWDA.OpenConnection()
                        intRowsAffected = objWDA.Command.ExecuteNonQuery
                        objWDA.CloseConnection()
                        If intRowsAffected = 0 Then
                            Throw New Exception("Insert Project Failed")
                        Else
                            'Prepare fields for the next record
                            txtProjectName.Text = String.Empty
                            txtProjectDescription.Text = String.Empty
                            txtSequenceNumber.Text = String.Empty
                            'Reload listview
                            LoadProjects()
                        End If
                    Case "Groups"
                        objWDA.SQL = "usp_InsertGroup"
                        objWDA.InitializeCommand()
                        objWDA.AddParameter("@OrderID", OleDb.OleDbType.Guid, 16, Guid.NewGuid)
                        objWDA.AddParameter("@OrderName", OleDb.OleDbType.VarChar, 50, txtGroupName.Text)
                        objWDA.AddParameter("@OrderDescription", OleDb.OleDbType.LongVarChar, txtGroupDescription.Text.Length, txtGroupDescription.Text)
                        objWDA.OpenConnection()
                        intRowsAffected = objWDA.Command.ExecuteNonQuery
                        objWDA.CloseConnection()
                        If intRowsAffected = 0 Then
                            Throw New Exception("Insert Group Failed")
                        Else
                            'Prepare fields for the next record
                            txtGroupName.Text = String.Empty
                            txtGroupDescription.Text = String.Empty
                            LoadGroups()
                        End If
                    Case "Users"

                End Select
                ' Reached only when nothing above threw, so after a failure the status bar keeps
                ' its previous text.
                ToolStripStatus.Text = "Record Added"
            Catch ex As Exception
                MessageBox.Show(ex.Message, strAppTitle)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Updates the record whose ID is in the ID box; New Guid throws on an empty or malformed ID,
    ''' so a row must have been picked from the list first.
    ''' </summary>
    Private Sub ActionUpdate()

        Using objWDA As New WDABase
            Try
                Select Case strActiveScreen
                    Case "Projects"
                        objWDA.SQL = "usp_UpdateProject"
                        objWDA.InitializeCommand()
                        objWDA.AddParameter("@PartName", OleDb.OleDbType.VarChar, 50, txtProjectName.Text)
                        objWDA.AddParameter("@PartDescription", OleDb.OleDbType.LongVarChar, txtProjectDescription.Text.Length, txtProjectDescription.Text)
                        objWDA.AddParameter("@SequenceNumber", OleDb.OleDbType.UnsignedTinyInt, 1, CByte(txtSequenceNumber.Text))
                        ' The ID goes last here but first in the insert; OleDb binds parameters by
                        ' position rather than by name, so each order has to follow the
                        ' procedure's own parameter list.
                        objWDA.AddParameter("@PartID", OleDb.OleDbType.Guid, 16, New Guid(txtProjectID.Text))
                        objWDA.OpenConnection()
                        intRowsAffected = objWDA.Command.ExecuteNonQuery
                        objWDA.CloseConnection()
                        If intRowsAffected = 0 Then
                            Throw New Exception("Update Project Failed")
                        Else
                            'Prepare fields for the next record
                            txtProjectID.Text = String.Empty
                            txtProjectName.Text = String.Empty
                            txtProjectDescription.Text = String.Empty
                            txtSequenceNumber.Text = String.Empty
                            txtProjectUpdateDate.Text = String.Empty
                            'Reload listview
                            LoadProjects()
                        End If
                    Case "Groups"
                        objWDA.SQL = "usp_UpdateGroup"
                        objWDA.InitializeCommand()
                        objWDA.AddParameter("@OrderName", OleDb.OleDbType.VarChar, 50, txtGroupName.Text)
                        objWDA.AddParameter("@OrderDescription", OleDb.OleDbType.LongVarChar, txtGroupDescription.Text.Length, txtGroupDescription.Text)
                        objWDA.AddParameter("@OrderID", OleDb.OleDbType.Guid, 16, New Guid(txtGroupID.Text))
                        objWDA.OpenConnection()
                        intRowsAffected = objWDA.Command.ExecuteNonQuery
                        objWDA.CloseConnection()
                        If intRowsAffected = 0 Then
                            Throw New Exception("Update Group Failed")
                        Else
                            'Prepare fields for the next record
                            txtGroupID.Text = String.Empty
                            txtGroupName.Text = String.Empty
                            txtGroupDescription.Text = String.Empty
                            txtGroupUpdateDate.Text = String.Empty
                            LoadGroups()
                        End If
                    Case "Users"

                End Select
                ToolStripStatus.Text = "Record Updated"
            Catch ex As Exception
                MessageBox.Show(ex.Message, strAppTitle)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Deletes the record named by the ID box after a list click has filled it; if no row matches,
    ''' zero rows are affected and the failure message is shown.
    ''' </summary>
    Private Sub ActionDelete()

        Using objWDA As New WDABase
            Try
                Select Case strActiveScreen
                    Case "Projects"
                        objWDA.SQL = "usp_DeleteProject"
                        objWDA.InitializeCommand()
                        objWDA.AddParameter("@PartID", OleDb.OleDbType.Guid, 16, New Guid(txtProjectID.Text))
                        objWDA.OpenConnection()
                        intRowsAffected = objWDA.Command.ExecuteNonQuery
                        objWDA.CloseConnection()
                        If intRowsAffected = 0 Then
                            Throw New Exception("Delete Project Failed")
                        Else
                            'Prepare fields for the next record
                            txtProjectID.Text = String.Empty
                            txtProjectName.Text = String.Empty
                            txtProjectDescription.Text = String.Empty
                            txtSequenceNumber.Text = String.Empty
                            txtProjectUpdateDate.Text = String.Empty
                            'Reload listview
                            LoadProjects()
                        End If
                    Case "Groups"
                        objWDA.SQL = "usp_DeleteGroup"
                        objWDA.InitializeCommand()
                        objWDA.AddParameter("@GroupID", OleDb.OleDbType.Guid, 16, New Guid(txtGroupID.Text))
                        objWDA.OpenConnection()
                        intRowsAffected = objWDA.Command.ExecuteNonQuery
                        objWDA.CloseConnection()
                        If intRowsAffected = 0 Then
                            Throw New Exception("Delete Group Failed")
                        Else
                            'Prepare fields for the next record
                            txtGroupID.Text = String.Empty
                            txtGroupName.Text = String.Empty
                            txtGroupDescription.Text = String.Empty
                            txtGroupUpdateDate.Text = String.Empty
                            LoadGroups()
                        End If
                    Case "Users"

                End Select
                ToolStripStatus.Text = "Record Deleted"
            Catch ex As Exception
                MessageBox.Show(ex.Message, strAppTitle)
            End Try
        End Using

    End Sub

#Region " Projects "

    ''' <summary>
    ''' Refills the project list from usp_SelectProjects, one item per row, with the name as the
    ''' item text and the description, sequence number and last update as sub-items.
    ''' </summary>
    Private Sub LoadProjects()

        Dim objItem As ListViewItem

        Using objWDA As New WDABase
            Try
                objWDA.SQL = "usp_SelectProjects"
                objWDA.InitializeCommand()
                objWDA.OpenConnection()
                objWDA.DataReader = objWDA.Command.ExecuteReader
                ' The list is cleared only after the reader opens, so a query that throws leaves
                ' the old items in place.
                lvwProjects.Items.Clear()
                If objWDA.DataReader.HasRows Then
                    While objWDA.DataReader.Read
                        objItem = New ListViewItem
                        objItem.Text = CStr(objWDA.DataReader("PartName"))
                        ' The Tag keeps the PartID so the click handler can fetch this exact
                        ' record later.
                        objItem.Tag = objWDA.DataReader("PartID")
                        objItem.SubItems.Add(objWDA.DataReader("PartDescription"))
                        objItem.SubItems.Add(objWDA.DataReader("SequenceNumber"))
                        ' Format with "g" gives the short date and short time in the current
                        ' culture.
                        objItem.SubItems.Add(Format(objWDA.DataReader("LastUpdateDate"), "g"))
                        lvwProjects.Items.Add(objItem)
                    End While
                End If
                objWDA.DataReader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, strAppTitle)
            End Try
        End Using
        objItem = Nothing

    End Sub

    ''' <summary>
    ''' Loads the clicked project into the edit boxes; with no selected item, SelectedItems(0)
    ''' throws and the Catch reports it.
    ''' </summary>
    Private Sub lvwProjects_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwProjects.Click

        Using objWDA As New WDABase
            Try
                objWDA.SQL = "usp_SelectProject"
                objWDA.InitializeCommand()
                objWDA.AddParameter("@PartID", OleDb.OleDbType.Guid, 16, lvwProjects.SelectedItems(0).Tag)
                objWDA.OpenConnection()
                objWDA.DataReader = objWDA.Command.ExecuteReader
                If objWDA.DataReader.HasRows Then
                    objWDA.DataReader.Read()
                    ' The GUID is shown in upper case; New Guid in update and delete parses either
                    ' case.
                    txtProjectID.Text = objWDA.DataReader("PartID").ToString.ToUpper
                    txtProjectName.Text = CStr(objWDA.DataReader("PartName"))
                    txtProjectDescription.Text = CStr(objWDA.DataReader("PartDescription"))
                    txtSequenceNumber.Text = CStr(objWDA.DataReader("SequenceNumber"))
                    txtProjectUpdateDate.Text = Format(objWDA.DataReader("LastUpdateDate"), "g")
                End If
                objWDA.DataReader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, strAppTitle)
            End Try
        End Using

    End Sub

#End Region

#Region " Groups "

    ''' <summary>
    ''' Reloads groups into both the list view and the user-group combo box from one DataSet, so
    ''' both show the same rows.
    ''' </summary>
    Private Sub LoadGroups()

        Dim objItem As ListViewItem

        Using objWDA As New WDABase
            Try
                ' The combo box is unbound before the DataSet is replaced, so it never points at
                ' the old table while its members are reset.
                cboUserGroup.DataSource = Nothing
                cboUserGroup.DisplayMember = String.Empty
                cboUserGroup.ValueMember = String.Empty
                objWDA.SQL = "usp_SelectGroups"
                objGroupsDS = New DataSet
                ' The table name "Groups" given here is the one that every lookup below and the
                ' combo binding use.
                objWDA.FillDataSet(objGroupsDS, "Groups")
                lvwGroups.Items.Clear()
                ' With no rows the loop runs from 0 to -1 and adds nothing.
                For intIndex = 0 To objGroupsDS.Tables("Groups").Rows.Count - 1
                    objItem = New ListViewItem
                    objItem.Text = CStr(objGroupsDS.Tables("Groups").Rows(intIndex).Item("OrderName"))
                    objItem.Tag = objGroupsDS.Tables("Groups").Rows(intIndex).Item("OrderID")
                    objItem.SubItems.Add(objGroupsDS.Tables("Groups").Rows(intIndex).Item("OrderDescription"))
                    objItem.SubItems.Add(Format(objGroupsDS.Tables("Groups").Rows(intIndex).Item("LastUpdateDate"), "g"))
                    lvwGroups.Items.Add(objItem)
                Next
                'Binding the Combobox
                cboUserGroup.DataSource = objGroupsDS.Tables("Groups")
                ' DisplayMember and ValueMember are set after the DataSource, so the box shows
                ' OrderName and returns OrderID as its SelectedValue.
                cboUserGroup.DisplayMember = "OrderName"
                cboUserGroup.ValueMember = "OrderID"
                ' Binding selects the first row, and -1 clears that selection so no group starts
                ' preselected.
                cboUserGroup.SelectedIndex = -1
            Catch ex As Exception
                MessageBox.Show(ex.Message, strAppTitle)
            End Try
        End Using
        objItem = Nothing

    End Sub

    ''' <summary>
    ''' Mirrors the project click for groups: it fetches the row by the OrderID in the clicked
    ''' item's Tag, and it also closes the connection after the reader.
    ''' </summary>
    Private Sub lvwGroups_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwGroups.Click

        Using objWDA As New WDABase
            Try
                objWDA.SQL = "usp_SelectGroup"
                objWDA.InitializeCommand()
                objWDA.AddParameter("@OrderID", OleDb.OleDbType.Guid, 16, lvwGroups.SelectedItems(0).Tag)
                objWDA.OpenConnection()
                objWDA.DataReader = objWDA.Command.ExecuteReader
                If objWDA.DataReader.HasRows Then
                    objWDA.DataReader.Read()
                    ' Stored upper case like the project ID; update and delete turn it back into a
                    ' Guid for the @OrderID and @GroupID parameters.
                    txtGroupID.Text = objWDA.DataReader("OrderID").ToString.ToUpper
                    txtGroupName.Text = CStr(objWDA.DataReader("OrderName"))
                    txtGroupDescription.Text = CStr(objWDA.DataReader("OrderDescription"))
                    txtGroupUpdateDate.Text = Format(objWDA.DataReader("LastUpdateDate"), "g")
                End If
                objWDA.DataReader.Close()
                objWDA.CloseConnection()
            Catch ex As Exception
                MessageBox.Show(ex.Message, strAppTitle)
            End Try
        End Using

    End Sub

#End Region

End Class
