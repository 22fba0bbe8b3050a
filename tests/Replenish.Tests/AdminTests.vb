''' <summary>
''' The Replenish System's Admin screen, created as the program creates it, against its database.
''' </summary>
Public Class AdminTests
    Inherits AdminTestBase(Of Admin)

    <Fact> Public Sub LoadFillsPartsOrdersAndUsers()
        ' The rows go in straight through SQL and a second Admin is made, because objAdmin was
        ' loaded by the base class before they existed. Each row carries the test's own strName,
        ' so Item, whose SingleOrDefault would throw on two matches, finds exactly one. The VALUES
        ' lists are positional, so they follow each table's column order.
        Scalar("INSERT INTO Projects VALUES (?, ?, 'PC-1', 'loaded', 4, NOW())", Guid.NewGuid, strName)
        Scalar("INSERT INTO `Groups` VALUES (?, ?, 'loaded', 2, 3.5, NOW())", Guid.NewGuid, strName)
        Scalar("INSERT INTO Users VALUES (?, ?, 'pw', 'First', 'Last', NOW())", Guid.NewGuid, strName)
        Using objNew As New Admin
            Assert.Empty(DialogsShownBy(Sub() objNew.Show()))
            Assert.Equal("PC-1", Item(objNew.lvwParts, strName).SubItems(1).Text)
            Assert.NotNull(Item(objNew.lvwGroups, strName))
            ' The users screen's group box lists order rows through their OrderName column, so an
            ' order inserted here must appear there too.
            Assert.Contains(strName, objNew.cboUserGroup.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("OrderName"))))
            Assert.Equal("Last", Item(objNew.lvwUsers, strName).SubItems(2).Text)
            Assert.Equal("Ready", objNew.ToolStripStatus.Text)
            ' CStr(Date.Today) formats with the current culture, so the date bar is expected in
            ' that same short form.
            Assert.Equal(CStr(Date.Today), objNew.ToolStripDate.Text)
        End Using
    End Sub

    <Fact> Public Sub NavigationPanelsAndViewMenuDockTheirScreen()
        ' Raise sends MouseUp straight to the label. Choosing Orders is expected to dock its panel
        ' to fill and to park the Parts panel at 5000,5000 instead of hiding it.
        Raise(objAdmin.lblOrders, "MouseUp")
        Assert.Equal(DockStyle.Fill, objAdmin.pnlOrders.Dock)
        Assert.Equal(New Point(5000, 5000), objAdmin.pnlParts.Location)
        Assert.Equal("All Orders", objAdmin.lblAllScreens.Text)
        Assert.False(objAdmin.optOption4.Visible)

        Raise(objAdmin.imgUsers, "MouseUp")
        Assert.Equal(DockStyle.Fill, objAdmin.pnlUsers.Dock)
        ' Choosing another screen undocks the one before, so only one panel fills at a time.
        Assert.Equal(DockStyle.None, objAdmin.pnlOrders.Dock)
        Assert.Equal("Users", objAdmin.lblCurrentScreen.Text)
        Assert.True(objAdmin.optOption2.Checked)

        objAdmin.PartsToolStripMenuItem.PerformClick()
        Assert.Equal(DockStyle.Fill, objAdmin.pnlParts.Dock)
        ' Child index 0 is the front of pnlScreens' z-order, so the Parts panel is drawn over the
        ' others.
        Assert.Equal(0, objAdmin.pnlScreens.Controls.GetChildIndex(objAdmin.pnlParts))
        Assert.Equal("Parts", objAdmin.lblScreen.Text)
        objAdmin.OrdersToolStripMenuItem.PerformClick()
        Assert.Equal("Orders", objAdmin.lblCurrentScreen.Text)
        objAdmin.UsersToolStripMenuItem.PerformClick()
        Assert.Equal("Users", objAdmin.lblCurrentScreen.Text)
    End Sub

    <Fact> Public Sub PartIsAddedShownUpdatedAndDeleted()
        ' Emptying Projects makes the closing COUNT(*) exactly 0. This holds only because RunTests
        ' turns off parallel runs, so no other test is using the table meanwhile.
        Scalar("DELETE FROM Projects")
        objAdmin.PartsToolStripMenuItem.PerformClick()
        objAdmin.txtProjectName.Text = strName
        objAdmin.txtPartCode.Text = "PC-7"
        objAdmin.txtProjectDescription.Text = "First"
        objAdmin.txtSequenceNumber.Text = "12"
        Run(objAdmin.AddToolStripMenuItem)
        Assert.Equal("Record Added", objAdmin.ToolStripStatus.Text)
        Assert.Equal("PC-7", Item(objAdmin.lvwParts, strName).SubItems(1).Text)

        Choose(objAdmin.lvwParts, strName)
        ' The ID box is expected to show the stored PartID in upper case, hence ToUpper on the
        ' value read back.
        Dim strID As String = Scalar("SELECT PartID FROM Projects WHERE PartName = ?", strName).ToString
        Assert.Equal(strID.ToUpper, objAdmin.txtProjectID.Text)
        Assert.Equal("First", objAdmin.txtProjectDescription.Text)
        Assert.Equal("12", objAdmin.txtSequenceNumber.Text)

        objAdmin.txtPartCode.Text = "PC-8"
        Run(objAdmin.UpdateToolStripButton)
        ' The new code is checked in the table and in the list, so the update must both reach the
        ' database and refresh the view.
        Assert.Equal("PC-8", Scalar("SELECT PartCode FROM Projects WHERE PartID = ?", strID))
        Assert.Equal("PC-8", Item(objAdmin.lvwParts, strName).SubItems(1).Text)

        Choose(objAdmin.lvwParts, strName)
        Run(objAdmin.DeleteToolStripButton)
        Assert.Equal("Record Deleted", objAdmin.ToolStripStatus.Text)
        Assert.Empty(objAdmin.lvwParts.Items)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Projects")))
    End Sub

    <Fact> Public Sub OrderIsAddedShownUpdatedAndDeleted()
        objAdmin.OrdersToolStripMenuItem.PerformClick()
        objAdmin.txtGroupName.Text = strName
        objAdmin.txtGroupDescription.Text = "Rivets"
        objAdmin.txtQuantityUnits.Text = "40"
        objAdmin.txtOverallCost.Text = "2.25"
        Run(objAdmin.AddToolStripButton)
        Assert.Contains(strName, objAdmin.cboUserGroup.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("OrderName"))))

        Choose(objAdmin.lvwGroups, strName)
        Assert.Equal("40", objAdmin.txtQuantityUnits.Text)
        ' Compared as decimals, so a box that shows the cost with extra zeros, such as 2.2500,
        ' still passes.
        Assert.Equal(2.25D, CDec(objAdmin.txtOverallCost.Text))
        Dim strID As String = objAdmin.txtGroupID.Text

        objAdmin.txtQuantityUnits.Text = "41"
        objAdmin.txtOverallCost.Text = "3.5"
        Run(objAdmin.UpdateToolStripMenuItem)
        ' Choosing the row again refills the boxes, so the next checks see what the screen loads
        ' after the update rather than the text just typed.
        Choose(objAdmin.lvwGroups, strName)
        Assert.Equal("41", objAdmin.txtQuantityUnits.Text)
        Assert.Equal(3.5D, CDec(objAdmin.txtOverallCost.Text))

        Run(objAdmin.DeleteToolStripMenuItem)
        Assert.Null(Item(objAdmin.lvwGroups, strName))
        ' The ID kept from the box before the delete is used to look for the row afterwards.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM `Groups` WHERE OrderID = ?", strID)))
    End Sub

    <Fact> Public Sub UserIsAddedShownUpdatedAndDeleted()
        objAdmin.UsersToolStripMenuItem.PerformClick()
        objAdmin.txtLogin.Text = strName
        objAdmin.txtPassword.Text = "secret"
        objAdmin.txtFirstName.Text = "Ada"
        objAdmin.txtLastName.Text = "Byron"
        Run(objAdmin.AddToolStripMenuItem)

        Choose(objAdmin.lvwUsers, strName)
        ' The password box stays empty on selection, and the stored value must not contain the
        ' typed text.
        Assert.Equal("", objAdmin.txtPassword.Text)
        Assert.Equal("Byron", objAdmin.txtLastName.Text)
        Dim strID As String = objAdmin.txtUserID.Text
        Dim strStored As String = Scalar("SELECT Password FROM Users WHERE UserID = ?", strID)
        Assert.DoesNotContain("secret", strStored)

        objAdmin.txtLastName.Text = "Lovelace"
        Run(objAdmin.UpdateToolStripButton)
        Assert.Equal("Lovelace", Item(objAdmin.lvwUsers, strName).SubItems(2).Text)
        ' Concatenating the two boxes checks in one assertion that an update clears both the ID
        ' and the update date.
        Assert.Equal("", objAdmin.txtUserID.Text & objAdmin.txtUserUpdateDate.Text)
        ' With the password box left empty, the update must keep the stored password as it was.
        Assert.Equal(strStored, Scalar("SELECT Password FROM Users WHERE UserID = ?", strID))
        ' With the ID now cleared, a second Update gives exactly one message and leaves the login
        ' unchanged.
        Assert.Single(DialogsShownBy(Sub() objAdmin.UpdateToolStripButton.PerformClick()))
        Assert.Equal(strName, Scalar("SELECT Login FROM Users WHERE UserID = ?", strID))

        Choose(objAdmin.lvwUsers, strName)
        Run(objAdmin.DeleteToolStripButton)
        Assert.Null(Item(objAdmin.lvwUsers, strName))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Users WHERE UserID = ?", strID)))
    End Sub

    <Fact> Public Sub NewClearsAndEditCommandsActOnTheFocusedBox()
        objAdmin.OrdersToolStripMenuItem.PerformClick()
        objAdmin.txtGroupName.Text = "Alpha"
        objAdmin.txtQuantityUnits.Text = "3"
        objAdmin.newToolStripMenuItem.PerformClick()
        Assert.Equal("", objAdmin.txtGroupName.Text & objAdmin.txtQuantityUnits.Text)

        objAdmin.txtGroupName.Text = "Alpha"
        ' Focus succeeds only on a visible form, which the base class showed; the edit commands
        ' act on the focused box.
        Assert.True(objAdmin.txtGroupName.Focus())
        objAdmin.selectAllToolStripMenuItem.PerformClick()
        objAdmin.copyToolStripButton.PerformClick()
        ' Putting the caret after Alpha with nothing selected makes the paste append, giving
        ' AlphaAlpha; undo then takes back just the paste.
        objAdmin.txtGroupName.Select(5, 0)
        objAdmin.pasteToolStripButton.PerformClick()
        Assert.Equal("AlphaAlpha", objAdmin.txtGroupName.Text)
        objAdmin.undoToolStripMenuItem.PerformClick()
        Assert.Equal("Alpha", objAdmin.txtGroupName.Text)
        objAdmin.txtGroupName.SelectAll()
        objAdmin.cutToolStripMenuItem.PerformClick()
        Assert.Equal("", objAdmin.txtGroupName.Text)

        ' Exit must close every open form, not only the one this test made.
        objAdmin.exitToolStripMenuItem.PerformClick()
        Assert.Empty(Application.OpenForms)
        ' Application.Exit posts a quit message to this thread; taking it lets later tests show dialogs.
        Application.DoEvents()
    End Sub

    <Fact> Public Sub AboutOpens()
        ' About shows modally, and Dialogs records a form's caption, which the About constructor
        ' builds from the title, so exactly this one caption is expected.
        Assert.Equal(New String() {"About " & My.Application.Info.Title}, DialogsShownBy(Sub() objAdmin.aboutToolStripMenuItem.PerformClick()).ToArray())
    End Sub

    <Fact> Public Sub MistakesShowTheirMessageAndChangeNothing()
        objAdmin.OrdersToolStripMenuItem.PerformClick()
        Dim intRows As Integer = CInt(Scalar("SELECT COUNT(*) FROM `Groups`"))
        objAdmin.txtGroupName.Text = strName
        ' A non-numeric quantity must give one message, keep the typed name and add no row.
        objAdmin.txtQuantityUnits.Text = "many"
        objAdmin.txtOverallCost.Text = "1"
        Assert.Single(DialogsShownBy(Sub() objAdmin.AddToolStripMenuItem.PerformClick()))
        Assert.Equal(strName, objAdmin.txtGroupName.Text)
        Assert.Equal(intRows, CInt(Scalar("SELECT COUNT(*) FROM `Groups`")))

        objAdmin.UsersToolStripMenuItem.PerformClick()
        ' With no user chosen, Update and Delete each give one message, and clicking the list with
        ' nothing selected gives one more.
        Assert.Single(DialogsShownBy(Sub() objAdmin.UpdateToolStripMenuItem.PerformClick()))
        Assert.Single(DialogsShownBy(Sub() objAdmin.DeleteToolStripMenuItem.PerformClick()))
        objAdmin.lvwUsers.SelectedItems.Clear()
        Assert.Single(DialogsShownBy(Sub() ClickOn(objAdmin.lvwUsers)))
        ' The status bar must not report a deletion after these refused actions.
        Assert.NotEqual("Record Deleted", objAdmin.ToolStripStatus.Text)
    End Sub
End Class
