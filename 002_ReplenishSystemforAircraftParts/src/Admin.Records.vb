Partial Public Class Admin
    Inherits System.Windows.Forms.Form

#Region "Events"
    ''' <summary>
    ''' Saves the edit form of the active screen through an update procedure, choosing the case by
    ''' strActiveScreen, which DockPanel sets when a panel is shown. Each case builds every
    ''' parameter before opening the connection, so bad text in the form fails before any database
    ''' work. The form is cleared and its list reloaded only after at least one row changed.
    ''' </summary>
    Private Sub ActionUpdate()
        ' Declared before the Try so the Finally block can dispose it on every path, including an
        ' exception between OpenConnection and CloseConnection that skips the explicit close.
        Dim objMainDABase As New WDABase

        Try
            Select Case strActiveScreen
                Case "Parts"
                    With objMainDABase
                        .SQL = "usp_UpdateProject"
                        .InitializeCommand()
                        ' The editable fields go first and the key goes last; OleDb binds
                        ' parameters by position rather than by name, so this order has to match
                        ' the procedure's own parameter list.
                        .AddParameter("@PartName", OleDb.OleDbType.VarChar, 50, txtProjectName.Text)
                        .AddParameter("@PartCode", OleDb.OleDbType.VarChar, 50, txtPartCode.Text)
                        .AddParameter("@PartDescription", OleDb.OleDbType.LongVarChar, txtProjectDescription.Text.Length, txtProjectDescription.Text)
                        ' CByte accepts only 0 to 255 after rounding, so "2.6" becomes 3, while
                        ' "300" raises an overflow and "abc" a cast error; either error ends in
                        ' the message box with the form left as typed.
                        .AddParameter("@SequenceNumber", OleDb.OleDbType.UnsignedTinyInt, 1, CByte(txtSequenceNumber.Text))
                        ' txtProjectID is filled only by lvwParts_Click, in upper case, which Guid
                        ' parsing accepts; if no part was picked, the empty text raises a format
                        ' error here, before the connection opens.
                        .AddParameter("@PartID", OleDb.OleDbType.Guid, 16, New Guid(txtProjectID.Text))
                        .OpenConnection()
                        intRowsAffected = .Command.ExecuteNonQuery()
                        .CloseConnection()
                        ' intRowsAffected is declared outside these methods and shared with
                        ' ActionAdd and ActionDelete; throwing on zero skips the clearing below,
                        ' so the user's input stays on screen.
                        If intRowsAffected = 0 Then Throw New Exception("Update Part Failed")
                        txtProjectID.Text = String.Empty
                        txtProjectName.Text = String.Empty
                        txtPartCode.Text = String.Empty
                        txtProjectDescription.Text = String.Empty
                        txtSequenceNumber.Text = String.Empty
                        txtProjectUpdateDate.Text = String.Empty
                        ' Reloading rebuilds lvwParts from the database, so the list shows the
                        ' saved values and the new update date.
                        Call LoadProjects()
                    End With
                Case "Orders"
                    With objMainDABase
                        .SQL = "usp_UpdateGroup"
                        .InitializeCommand()
                        .AddParameter("@OrderName", OleDb.OleDbType.VarChar, 50, txtGroupName.Text)
                        .AddParameter("@OrderDescription", OleDb.OleDbType.LongVarChar, txtGroupDescription.Text.Length, txtGroupDescription.Text)
                        .AddParameter("@QuantityUnits", OleDb.OleDbType.Integer, 500, txtQuantityUnits.Text)
                        .AddParameter("@UnitPrice", OleDb.OleDbType.Currency, 50, txtOverallCost.Text)
                        .AddParameter("@OrderID", OleDb.OleDbType.Guid, 16, New Guid(txtGroupID.Text))
                        .OpenConnection()
                        intRowsAffected = .Command.ExecuteNonQuery()
                        .CloseConnection()
                        If intRowsAffected = 0 Then Throw New Exception("Update Order Failed")
                        txtGroupID.Text = String.Empty
                        txtGroupName.Text = String.Empty
                        txtGroupDescription.Text = String.Empty
                        txtQuantityUnits.Text = String.Empty
                        txtOverallCost.Text = String.Empty
                        txtGroupUpdateDate.Text = String.Empty
                        Call LoadGroups()
                    End With
                Case "Users"
                    With objMainDABase
                        .SQL = "usp_UpdateUser"
                        .InitializeCommand()
                        .AddParameter("@Login", OleDb.OleDbType.VarChar, 50, txtLogin.Text)
                        ' An empty box sends an empty string instead of a hash of the empty
                        ' string; non-empty text is hashed with Login.HashPassword, the same call
                        ' ActionAdd uses. lvwUsers_Click always blanks this box, so an update with
                        ' no newly typed password sends the empty string.
                        .AddParameter("@Password", OleDb.OleDbType.VarChar, 64, If(txtPassword.Text = String.Empty, String.Empty, Login.HashPassword(txtPassword.Text)))
                        .AddParameter("@FirstName", OleDb.OleDbType.VarChar, 50, txtFirstName.Text)
                        .AddParameter("@LastName", OleDb.OleDbType.VarChar, 50, txtLastName.Text)
                        .AddParameter("@UserID", OleDb.OleDbType.Guid, 16, New Guid(txtUserID.Text))
                        .OpenConnection()
                        intRowsAffected = .Command.ExecuteNonQuery()
                        .CloseConnection()
                        If intRowsAffected = 0 Then Throw New Exception("Update User Failed")
                        txtUserID.Text = String.Empty
                        txtLogin.Text = String.Empty
                        txtFirstName.Text = String.Empty
                        txtLastName.Text = String.Empty
                        txtPassword.Text = String.Empty
                        txtUserUpdateDate.Text = String.Empty
                        Call LoadUsers()
                    End With
            End Select
            ' Reached only when no exception was thrown; if strActiveScreen holds none of the
            ' three names, no case runs and this status is still shown.
            ToolStripStatus.Text = "Record Updated"
        Catch excError As Exception
            MessageBox.Show(excError.Message, strAppTitle)
        Finally
            If Not objMainDABase Is Nothing Then objMainDABase.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Removes the record whose key sits in the active screen's ID box, then blanks the whole form,
    ''' including the ID, and reloads that screen's list. Only the key is sent, so other edits on
    ''' screen have no effect. A blank ID, as when nothing was picked from the list, fails at the
    ''' Guid parse with no database call.
    ''' </summary>
    Private Sub ActionDelete()
        Dim objMainDABase As New WDABase

        Try

            Select Case strActiveScreen
                Case "Parts"
                    With objMainDABase
                        .SQL = "usp_DeleteProject"
                        .InitializeCommand()
                        .AddParameter("@PartID", OleDb.OleDbType.Guid, 16, New Guid(txtProjectID.Text))
                        .OpenConnection()
                        intRowsAffected = .Command.ExecuteNonQuery()
                        .CloseConnection()
                        ' A zero count is turned into an exception, so the form keeps the ID and
                        ' the message box shows this text.
                        If intRowsAffected = 0 Then Throw New Exception("Delete Project Failed")
                        txtProjectID.Text = String.Empty
                        txtProjectName.Text = String.Empty
                        txtPartCode.Text = String.Empty
                        txtProjectDescription.Text = String.Empty
                        txtSequenceNumber.Text = String.Empty
                        txtProjectUpdateDate.Text = String.Empty
                        Call LoadProjects()
                    End With
                Case "Orders"
                    With objMainDABase
                        .SQL = "usp_DeleteGroup"
                        .InitializeCommand()
                        .AddParameter("@GroupID", OleDb.OleDbType.Guid, 16, New Guid(txtGroupID.Text))
                        .OpenConnection()
                        intRowsAffected = .Command.ExecuteNonQuery()
                        .CloseConnection()
                        If intRowsAffected = 0 Then Throw New Exception("Delete Group Failed")
                        txtGroupID.Text = String.Empty
                        txtGroupName.Text = String.Empty
                        txtGroupDescription.Text = String.Empty
                        txtQuantityUnits.Text = String.Empty
                        txtOverallCost.Text = String.Empty
                        txtGroupUpdateDate.Text = String.Empty
                        Call LoadGroups()
                    End With
                Case "Users"
                    With objMainDABase
                        .SQL = "usp_DeleteUsers"
                        .InitializeCommand()
                        .AddParameter("@UserID", OleDb.OleDbType.Guid, 16, New Guid(txtUserID.Text))
                        .OpenConnection()
                        intRowsAffected = .Command.ExecuteNonQuery()
                        .CloseConnection()
                        If intRowsAffected = 0 Then Throw New Exception("Delete User Failed")
                        txtUserID.Text = String.Empty
                        txtLogin.Text = String.Empty
                        txtFirstName.Text = String.Empty
                        txtLastName.Text = String.Empty
                        txtPassword.Text = String.Empty
                        txtUserUpdateDate.Text = String.Empty
                        Call LoadUsers()
                    End With
            End Select
            ToolStripStatus.Text = "Record Deleted"
        Catch excError As Exception
            MessageBox.Show(excError.Message, strAppTitle)
        Finally
            If Not objMainDABase Is Nothing Then objMainDABase.Dispose()
        End Try
    End Sub

#Region "Parts"
    ''' <summary>
    ''' Rebuilds lvwParts through a forward-only data reader. Each row becomes one item whose Text
    ''' is the part name and whose Tag keeps the PartID, which lvwParts_Click sends back to fetch
    ''' the full record; the visible columns are code, sequence number and update date.
    ''' </summary>
    Private Sub LoadProjects()
        Dim objMainDABase As New WDABase

        Try
            With objMainDABase
                .SQL = "usp_SelectProjects"
                .InitializeCommand()
                .OpenConnection()
                .DataReader = .Command.ExecuteReader()
                ' Cleared only after ExecuteReader succeeds, so a failing query leaves the
                ' previous list visible.
                lvwParts.Items.Clear()
                If .DataReader.HasRows Then

                    While .DataReader.Read()
                        Dim objItem As New ListViewItem()

                        ' These Object values convert to strings implicitly; a null column raises
                        ' a cast error, caught below, and only the rows added before it stay in
                        ' the list.
                        objItem.Text = .DataReader.Item("PartName")
                        objItem.Tag = .DataReader.Item("PartID")
                        objItem.SubItems.Add(.DataReader.Item("PartCode"))
                        objItem.SubItems.Add(.DataReader.Item("SequenceNumber"))
                        ' "g" is the current culture's general pattern with short date and short
                        ' time, so the text differs between machines with different regional
                        ' settings.
                        objItem.SubItems.Add(Format(.DataReader.Item("LastUpdateDate"), "g"))
                        lvwParts.Items.Add(objItem)
                    End While

                End If
                .DataReader.Close()
            End With
        Catch excError As Exception
            MessageBox.Show(excError.Message, strAppTitle)
        Finally
            If Not objMainDABase Is Nothing Then objMainDABase.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the clicked part into the edit boxes, using the key from the Tag set by LoadProjects.
    ''' If Click fires with nothing selected, SelectedItems(0) throws and the message box appears
    ''' instead. If the query returns no row, HasRows skips the copy and the boxes keep their
    ''' previous contents.
    ''' </summary>
    Private Sub lvwParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwParts.Click
        Dim objMainDABase As New WDABase

        Try
            With objMainDABase
                .SQL = "usp_SelectProject"
                .InitializeCommand()
                .AddParameter("@PartID", OleDb.OleDbType.Guid, 16, lvwParts.SelectedItems(0).Tag)
                .OpenConnection()
                .DataReader = .Command.ExecuteReader()
                If .DataReader.HasRows Then
                    .DataReader.Read()
                    ' Upper-cased Guid text, which ActionUpdate and ActionDelete parse back with
                    ' New Guid.
                    txtProjectID.Text = .DataReader.Item("PartID").ToString.ToUpper()
                    txtProjectName.Text = .DataReader.Item("PartName")
                    txtPartCode.Text = .DataReader.Item("PartCode")
                    txtProjectDescription.Text = .DataReader.Item("PartDescription")
                    txtSequenceNumber.Text = .DataReader.Item("SequenceNumber")
                    txtProjectUpdateDate.Text = Format(.DataReader.Item("LastUpdateDate"), "g")
                End If
                .DataReader.Close()
            End With
        Catch excError As Exception
            MessageBox.Show(excError.Message, strAppTitle)
        Finally
            If Not objMainDABase Is Nothing Then objMainDABase.Dispose()
        End Try
    End Sub
#End Region

#Region "Groups"
    ''' <summary>
    ''' Refreshes both the Orders list and the user group combo from one DataSet, held in
    ''' objGroupsDS and replaced on every call.
    ''' </summary>
    Private Sub LoadGroups()
        Using objMainDABase As New WDABase
            Try
                ' The combo is unbound before the DataSet is replaced, so it does not stay bound
                ' to the previous table while the new one is filled.
                cboUserGroup.DataSource = Nothing
                cboUserGroup.DisplayMember = String.Empty
                cboUserGroup.ValueMember = String.Empty

                objMainDABase.SQL = "usp_SelectGroups"
                objGroupsDS = New DataSet
                objMainDABase.FillDataSet(objGroupsDS, "Groups")
                lvwGroups.Items.Clear()
                ' With zero rows the range is 0 To -1 and the body never runs; with three rows it
                ' visits indexes 0, 1 and 2.
                For intIndex = 0 To objGroupsDS.Tables.Item("Groups").Rows.Count - 1
                    Dim objItem As New ListViewItem()

                    objItem.Text = objGroupsDS.Tables.Item("Groups").Rows(intIndex).Item("OrderName")
                    objItem.Tag = objGroupsDS.Tables.Item("Groups").Rows(intIndex).Item("OrderID")
                    objItem.SubItems.Add(objGroupsDS.Tables.Item("Groups").Rows(intIndex).Item("OrderDescription"))
                    objItem.SubItems.Add(Format(objGroupsDS.Tables.Item("Groups").Rows(intIndex).Item("LastUpdateDate"), "g"))
                    lvwGroups.Items.Add(objItem)
                Next
                ' Binding a data source selects its first row by default, so SelectedIndex is set
                ' to -1 afterwards to leave no group chosen, the same state FileNew sets.
                cboUserGroup.DataSource = objGroupsDS.Tables.Item("Groups")
                cboUserGroup.DisplayMember = "OrderName"
                cboUserGroup.ValueMember = "OrderID"
                cboUserGroup.SelectedIndex = -1

            Catch excError As Exception
                MessageBox.Show(excError.Message, strAppTitle)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Same select-by-key pattern as lvwParts_Click, using the OrderID kept in the item's Tag; it
    ''' also fills quantity and unit price, which ActionAdd and ActionUpdate send back as text.
    ''' </summary>
    Private Sub lvwGroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwGroups.Click
        Dim objMainDABase As New WDABase

        Try
            With objMainDABase
                .SQL = "usp_SelectGroup"
                .InitializeCommand()
                .AddParameter("@OrderID", OleDb.OleDbType.Guid, 16, lvwGroups.SelectedItems(0).Tag)
                .OpenConnection()
                .DataReader = .Command.ExecuteReader()
                If .DataReader.HasRows Then
                    .DataReader.Read()
                    txtGroupID.Text = .DataReader.Item("OrderID").ToString.ToUpper()
                    txtGroupName.Text = .DataReader.Item("OrderName")
                    txtGroupDescription.Text = .DataReader.Item("OrderDescription")
                    txtQuantityUnits.Text = .DataReader.Item("QuantityUnits")
                    txtOverallCost.Text = .DataReader.Item("UnitPrice")
                    txtGroupUpdateDate.Text = Format(.DataReader.Item("LastUpdateDate"), "g")
                End If
                .DataReader.Close()
                .CloseConnection()
            End With
        Catch excError As Exception
            MessageBox.Show(excError.Message, strAppTitle)
        Finally
            If Not objMainDABase Is Nothing Then objMainDABase.Dispose()
        End Try
    End Sub
#End Region

#Region "Users"
    ''' <summary>
    ''' Rebuilds lvwUsers from a new objUsersDS; each item shows login, first name, last name and
    ''' update date, with the UserID kept in Tag for lvwUsers_Click.
    ''' </summary>
    Private Sub LoadUsers()
        Using objMainDABase As New WDABase
            Try
                objMainDABase.SQL = "usp_SelectUsers"
                objUsersDS = New DataSet
                objMainDABase.FillDataSet(objUsersDS, "Users")
                lvwUsers.Items.Clear()
                For intIndex = 0 To objUsersDS.Tables.Item("Users").Rows.Count - 1
                    Dim objItem As New ListViewItem()

                    objItem.Text = objUsersDS.Tables.Item("Users").Rows(intIndex).Item("Login")
                    objItem.Tag = objUsersDS.Tables.Item("Users").Rows(intIndex).Item("UserID")
                    objItem.SubItems.Add(objUsersDS.Tables.Item("Users").Rows(intIndex).Item("FirstName"))
                    objItem.SubItems.Add(objUsersDS.Tables.Item("Users").Rows(intIndex).Item("LastName"))
                    objItem.SubItems.Add(Format(objUsersDS.Tables.Item("Users").Rows(intIndex).Item("LastUpdateDate"), "g"))
                    lvwUsers.Items.Add(objItem)
                Next
            Catch excError As Exception
                MessageBox.Show(excError.Message, strAppTitle)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Loads the clicked user into the edit boxes from the UserID in the item's Tag, through the
    ''' same select-by-key pattern as parts and orders.
    ''' </summary>
    Private Sub lvwUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwUsers.Click
        Dim objMainDABase As New WDABase

        Try
            With objMainDABase
                .SQL = "usp_SelectUser"
                .InitializeCommand()
                .AddParameter("@UserID", OleDb.OleDbType.Guid, 16, lvwUsers.SelectedItems(0).Tag)
                .OpenConnection()
                .DataReader = .Command.ExecuteReader()
                If .DataReader.HasRows Then
                    .DataReader.Read()
                    txtUserID.Text = .DataReader.Item("UserID").ToString.ToUpper()
                    txtLogin.Text = .DataReader.Item("Login")
                    txtFirstName.Text = .DataReader.Item("FirstName")
                    txtLastName.Text = .DataReader.Item("LastName")
                    ' The stored password is not read back; the box is blanked, so ActionUpdate
                    ' sends an empty password unless a new one is typed.
                    txtPassword.Text = String.Empty
                    txtUserUpdateDate.Text = Format(.DataReader.Item("LastUpdateDate"), "g")
                End If
                .DataReader.Close()
                .CloseConnection()
            End With
        Catch excError As Exception
            MessageBox.Show(excError.Message, strAppTitle)
        Finally
            If Not objMainDABase Is Nothing Then objMainDABase.Dispose()
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' My.Forms returns the form's default instance, so repeated clicks show the same window, and
    ''' Show leaves this form usable alongside it.
    ''' </summary>
    Private Sub MRPItemMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MRPItemMasterToolStripMenuItem.Click
        My.Forms.MRP_Planning.Show()
    End Sub
#End Region
End Class
