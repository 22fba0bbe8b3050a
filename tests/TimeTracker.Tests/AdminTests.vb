''' <summary>
''' The Time Tracker's Admin screen, created as MainEntry creates it, against its database.
''' </summary>
Public Class AdminTests
    Inherits AdminTestBase(Of Admin)

    <Fact> Public Sub LoadOpensTheProjectsScreenWithProjectsAndGroupsAndSaysReady()
        ' The ? marks are positional parameters, filled in order: a new GUID as PartID, then
        ' strName, so the test can find its own row later by name. The row is written before the
        ' form is created, so it can only appear if loading reads the table.
        Scalar("INSERT INTO Projects (PartID, PartName, PartDescription, SequenceNumber) VALUES (?, ?, 'loaded', 4)", Guid.NewGuid, strName)
        Scalar("INSERT INTO `Groups` (OrderID, OrderName, OrderDescription) VALUES (?, ?, 'stored')", Guid.NewGuid, strName)
        Using objNew As New Admin
            ' DialogsShownBy returns the titles of the dialogs raised while the action runs; an
            ' empty result means showing the form raised no message box.
            Assert.Empty(DialogsShownBy(Sub() objNew.Show()))
            ' SubItems(1) is compared with the description written above, so the list's second
            ' column is expected to hold the description.
            Assert.Equal("loaded", Item(objNew.lvwProjects, strName).SubItems(1).Text)
            Assert.Equal("stored", Item(objNew.lvwGroups, strName).SubItems(1).Text)
            ' The combo's items are DataRowView rows with an OrderName column, so a group stored
            ' before the form opened must reach the user-group choices too.
            Assert.Contains(strName, objNew.cboUserGroup.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("OrderName"))))
            Assert.Equal("Ready", objNew.ToolStripStatus.Text)
            ' CStr(Date.Today) converts the date in the current culture, the same conversion the
            ' expected status text is built with.
            Assert.Equal(CStr(Date.Today), objNew.ToolStripDate.Text)

            ' Projects is the first screen: it fills the form and is at child index 0, the front
            ' of the z-order.
            Assert.Equal(DockStyle.Fill, objNew.pnlProjects.Dock)
            Assert.Equal(0, objNew.pnlScreens.Controls.GetChildIndex(objNew.pnlProjects))
            ' Adding works straight after opening, with no menu choice first; the name gets a "b"
            ' so it does not match the row inserted above.
            objNew.txtProjectName.Text = strName & "b"
            objNew.txtSequenceNumber.Text = "5"
            Run(objNew.AddToolStripMenuItem)
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Projects WHERE PartName = ?", strName & "b")))
        End Using
    End Sub

    <Fact> Public Sub NavigationPanelsAndViewMenuDockTheirScreen()
        Raise(objAdmin.lblGroups, "MouseUp")
        Assert.Equal(DockStyle.Fill, objAdmin.pnlGroups.Dock)
        ' The undocked Projects panel is expected at (5000, 5000).
        Assert.Equal(New Point(5000, 5000), objAdmin.pnlProjects.Location)
        Assert.Equal("All Groups", objAdmin.lblAllScreens.Text)
        ' optOption4 is hidden on the Groups screen; it becomes visible again once Projects is
        ' chosen.
        Assert.False(objAdmin.optOption4.Visible)

        Dim objImage As Image = objAdmin.pnlNavUsers.BackgroundImage
        Raise(objAdmin.pnlNavUsers, "MouseEnter")
        ' Hovering swaps the background image. Leaving must restore the very same Image object,
        ' which Assert.Same checks by reference.
        Assert.NotSame(objImage, objAdmin.pnlNavUsers.BackgroundImage)
        Raise(objAdmin.pnlNavUsers, "MouseLeave")
        Assert.Same(objImage, objAdmin.pnlNavUsers.BackgroundImage)
        Raise(objAdmin.pnlNavUsers, "MouseUp")
        Assert.Equal(DockStyle.Fill, objAdmin.pnlUsers.Dock)
        Assert.Equal(DockStyle.None, objAdmin.pnlGroups.Dock)
        Assert.Equal("Users", objAdmin.lblCurrentScreen.Text)

        ' The View menu items select the same screens as the navigation panels.
        objAdmin.ProjectsToolStripMenuItem.PerformClick()
        Assert.Equal(DockStyle.Fill, objAdmin.pnlProjects.Dock)
        Assert.Equal(0, objAdmin.pnlScreens.Controls.GetChildIndex(objAdmin.pnlProjects))
        Assert.Equal("Projects", objAdmin.lblScreen.Text)
        Assert.True(objAdmin.optOption3.Checked)
        Assert.True(objAdmin.optOption4.Visible)
        objAdmin.GroupsToolStripMenuItem.PerformClick()
        Assert.Equal("Groups", objAdmin.lblCurrentScreen.Text)
        objAdmin.UsersToolStripMenuItem.PerformClick()
        Assert.Equal("Users", objAdmin.lblCurrentScreen.Text)
    End Sub

    <Fact> Public Sub ProjectIsAddedShownUpdatedAndDeleted()
        objAdmin.ProjectsToolStripMenuItem.PerformClick()
        objAdmin.txtProjectName.Text = strName
        objAdmin.txtProjectDescription.Text = "First"
        objAdmin.txtSequenceNumber.Text = "12"
        Run(objAdmin.AddToolStripMenuItem)
        Assert.Equal("Record Added", objAdmin.ToolStripStatus.Text)
        ' A successful add empties the input boxes.
        Assert.Equal("", objAdmin.txtProjectName.Text)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Projects WHERE PartName = ? AND SequenceNumber = 12", strName)))

        Choose(objAdmin.lvwProjects, strName)
        Dim strID As String = (Scalar("SELECT PartID FROM Projects WHERE PartName = ?", strName)).ToString
        ' The ID read back is upper-cased before comparing because the form shows it in upper
        ' case.
        Assert.Equal(strID.ToUpper, objAdmin.txtProjectID.Text)
        Assert.Equal("First", objAdmin.txtProjectDescription.Text)
        Assert.Equal("12", objAdmin.txtSequenceNumber.Text)

        objAdmin.txtProjectDescription.Text = "Second"
        Run(objAdmin.UpdateToolStripButton)
        Assert.Equal("Record Updated", objAdmin.ToolStripStatus.Text)
        Assert.Equal("Second", Scalar("SELECT PartDescription FROM Projects WHERE PartID = ?", strID))

        ' The record is chosen again after the update so that Delete acts on a selected item.
        Choose(objAdmin.lvwProjects, strName)
        Run(objAdmin.DeleteToolStripButton)
        Assert.Equal("Record Deleted", objAdmin.ToolStripStatus.Text)
        Assert.Null(Item(objAdmin.lvwProjects, strName))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Projects WHERE PartID = ?", strID)))
    End Sub

    <Fact> Public Sub GroupIsAddedShownUpdatedAndDeleted()
        objAdmin.GroupsToolStripMenuItem.PerformClick()
        objAdmin.txtGroupName.Text = strName
        objAdmin.txtGroupDescription.Text = "First"
        ' Groups are added with the toolbar button and updated and deleted with the menu items,
        ' the reverse of the Projects test, so both command paths are exercised.
        Run(objAdmin.AddToolStripButton)
        Assert.NotNull(Item(objAdmin.lvwGroups, strName))
        Assert.Contains(strName, objAdmin.cboUserGroup.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("OrderName"))))

        Choose(objAdmin.lvwGroups, strName)
        Dim strID As String = (Scalar("SELECT OrderID FROM `Groups` WHERE OrderName = ?", strName)).ToString
        Assert.Equal(strID.ToUpper, objAdmin.txtGroupID.Text)
        Assert.Equal("First", objAdmin.txtGroupDescription.Text)

        objAdmin.txtGroupName.Text = strName & "b"
        Run(objAdmin.UpdateToolStripMenuItem)
        Assert.NotNull(Item(objAdmin.lvwGroups, strName & "b"))
        Assert.Equal(strName & "b", Scalar("SELECT OrderName FROM `Groups` WHERE OrderID = ?", strID))

        Choose(objAdmin.lvwGroups, strName & "b")
        Run(objAdmin.DeleteToolStripMenuItem)
        ' Deleting a group also removes it from the user-group combo, not only from the table.
        Assert.Equal(0, objAdmin.cboUserGroup.Items.Cast(Of DataRowView)().Count(Function(r) CStr(r("OrderName")) = strName & "b"))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM `Groups` WHERE OrderID = ?", strID)))
    End Sub

    <Fact> Public Sub NewClearsAndEditCommandsActOnTheFocusedBox()
        objAdmin.ProjectsToolStripMenuItem.PerformClick()
        objAdmin.txtProjectName.Text = "Alpha"
        objAdmin.txtProjectDescription.Text = "Beta"
        objAdmin.newToolStripButton.PerformClick()
        Assert.Equal("", objAdmin.txtProjectName.Text & objAdmin.txtProjectDescription.Text)

        objAdmin.txtProjectName.Text = "Alpha"
        ' Focus returns True only when the box can take focus, so this also proves the form is
        ' shown.
        Assert.True(objAdmin.txtProjectName.Focus())
        objAdmin.selectAllToolStripMenuItem.PerformClick()
        ' 5 is the length of "Alpha", so the whole text is selected.
        Assert.Equal(5, objAdmin.txtProjectName.SelectionLength)
        objAdmin.cutToolStripButton.PerformClick()
        Assert.Equal("", objAdmin.txtProjectName.Text)
        ' Cut put "Alpha" on the clipboard and left nothing selected, so each of the two pastes
        ' appends it: "AlphaAlpha".
        objAdmin.pasteToolStripMenuItem.PerformClick()
        objAdmin.pasteToolStripButton.PerformClick()
        Assert.Equal("AlphaAlpha", objAdmin.txtProjectName.Text)

        objAdmin.exitToolStripMenuItem.PerformClick()
        ' Exit may either dispose the form or just hide it; either passes.
        Assert.True(objAdmin.IsDisposed OrElse Not objAdmin.Visible)
    End Sub

    <Fact> Public Sub AboutOpens()
        ' The title is the entry assembly's: the program's when it runs, this test program's here.
        Assert.Equal(New String() {"About " & My.Application.Info.Title}, DialogsShownBy(Sub() objAdmin.aboutToolStripMenuItem.PerformClick()).ToArray())
    End Sub

    <Fact> Public Sub MistakesShowTheirMessageAndChangeNothing()
        objAdmin.ProjectsToolStripMenuItem.PerformClick()
        Dim intRows As Integer = CInt(Scalar("SELECT COUNT(*) FROM Projects"))
        objAdmin.txtProjectName.Text = strName
        ' An empty sequence number makes every command below fail with exactly one message.
        objAdmin.txtSequenceNumber.Text = ""
        Assert.Single(DialogsShownBy(Sub() objAdmin.AddToolStripMenuItem.PerformClick()))
        ' The failed add leaves the typed name in place instead of clearing the boxes.
        Assert.Equal(strName, objAdmin.txtProjectName.Text)
        Assert.Single(DialogsShownBy(Sub() objAdmin.UpdateToolStripMenuItem.PerformClick()))
        Assert.Single(DialogsShownBy(Sub() objAdmin.DeleteToolStripMenuItem.PerformClick()))
        objAdmin.lvwProjects.SelectedItems.Clear()
        ' Clicking the list with nothing selected also produces one message.
        Assert.Single(DialogsShownBy(Sub() ClickOn(objAdmin.lvwProjects)))
        ' The row count taken before the mistakes proves that none of them changed the table.
        Assert.Equal(intRows, CInt(Scalar("SELECT COUNT(*) FROM Projects")))
        Assert.NotEqual("Record Added", objAdmin.ToolStripStatus.Text)
    End Sub

    <Fact> Public Sub DeletingAGroupThatIsGoneSaysItFailed()
        objAdmin.GroupsToolStripMenuItem.PerformClick()
        ' A fresh GUID matches no stored group, so the delete finds nothing and reports "Delete
        ' Group Failed".
        objAdmin.txtGroupID.Text = Guid.NewGuid.ToString
        Assert.Equal(New String() {"Delete Group Failed"}, DialogsShownBy(Sub() objAdmin.DeleteToolStripMenuItem.PerformClick()).ToArray())
    End Sub
End Class
