Imports System.Data.OleDb

Partial Public Class Admin
    Inherits System.Windows.Forms.Form

#Region "Navigation Methods and Event Handlers"

    Private Sub DockPanel(ByRef objPanel As Panel)

        'Add a docking panel method for each screen.
        'This sub is used to dock every panel on the main form

        objPanel.Dock = DockStyle.Fill
        'Mono does not always move an undocked panel's window off the screen, so the docked one goes in front
        objPanel.BringToFront()

        'Show all search options
        optOption1.Visible = True
        optOption2.Visible = True
        optOption3.Visible = True
        optOption4.Visible = True

        'A select case is used to dock each panel on the form
        Select Case objPanel.Name

            Case "pnlParts"
                'Set active screen and panel
                strActiveScreen = "Parts"

                'Label on the top right side of the form
                lblCurrentScreen.Text = "Parts"

                'Label on the result panel
                lblAllScreens.Text = "All Parts"

                'Icon of search result screen
                imgScreen.Image = imgProjects.Image
                lblScreen.Text = "Parts"

                optOption1.Text = "Name"
                optOption2.Text = "Description"
                optOption3.Text = "Sequence Number"
                optOption3.Checked = True
                optOption4.Text = "Date"

            Case "pnlOrders"

                'Set active screen and panel
                strActiveScreen = "Orders"

                'Label on the top right side of the form
                lblCurrentScreen.Text = "Orders"

                'Label on the result panel
                lblAllScreens.Text = "All Orders"

                'Icon of search result screen
                imgScreen.Image = imgGroups.Image
                lblScreen.Text = "Orders"

                optOption1.Text = "Name"
                optOption1.Checked = True
                optOption2.Text = "Description"
                optOption3.Text = "Date"
                optOption4.Visible = False

            Case "pnlUsers"

                'Set active screen and panel
                strActiveScreen = "Users"

                'Label on the top right side of the form
                lblCurrentScreen.Text = "Users"

                'Label on the result panel
                lblAllScreens.Text = "All Users"

                'Icon of search result screen
                imgScreen.Image = imgUsers.Image
                lblScreen.Text = "Users"

                optOption1.Text = "Login"
                optOption2.Text = "Name"
                optOption2.Checked = True
                optOption3.Text = "Date"
                optOption4.Text = "Status"

        End Select

    End Sub

    Private Sub UnDockPanel(ByRef objPanel As Panel, ByRef objNavControl As Control)

        'Move the selected panel off the main form screen
        objPanel.Dock = DockStyle.None
        objPanel.Location = New Point(5000, 5000)
        objNavControl.BackgroundImage = imlNavigation.Images(ImageUnselected)

    End Sub

    Private Sub Navigate(ByVal Shortcut As String)

        'A simple method for calling the docking and undocking methods
        'Shortcut is the name of the button clicked on
        Dim objControl As Control

        For Each objControl In pnlNavigationBackground.Controls

            If TypeOf objControl Is Panel Then

                Select Case objControl.Name
                    Case "pnlNavParts"
                        If Shortcut = "pnlNavParts" Then DockPanel(pnlParts) Else UnDockPanel(pnlParts, objControl)
                    Case "pnlNavOrders"
                        If Shortcut = "pnlNavOrders" Then DockPanel(pnlOrders) Else UnDockPanel(pnlOrders, objControl)
                    Case "pnlNavUsers"
                        If Shortcut = "pnlNavUsers" Then DockPanel(pnlUsers) Else UnDockPanel(pnlUsers, objControl)
                End Select

            End If

        Next objControl

    End Sub

    Private Sub NavigationPanel_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)

        'Store the value in the variable
        imgCurrentNavImage = CType(sender.backgroundimage, Image)

        'Change the mouse to hand and highlight
        sender.backgroundimage = imlNavigation.Images(ImageHighlighted)
        sender.Cursor = Cursors.Hand

    End Sub

    Private Sub NavigationPanel_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)

        'Change back to the orginal image before the mouse entered
        sender.backgroundimage = imgCurrentNavImage

        'Change the mouse back to default
        sender.Cursor = Cursors.Default

    End Sub

    Private Sub NavigationPanel_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)

        'Change the image to highlight the position that the mouse clicked
        imgCurrentNavImage = imlNavigation.Images(ImageSelected)

        'Pass in the name of the selected navigation panel
        Navigate(sender.name)

    End Sub

    Private Sub NavigationChildControl_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)

        NavigationPanel_MouseEnter(sender.Parent, e)

    End Sub

    Private Sub NavigationChildControl_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)

        NavigationPanel_MouseLeave(sender.Parent, e)

    End Sub

    Private Sub NavigationChildControl_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)

        NavigationPanel_MouseUp(sender.parent, e)

    End Sub

#End Region

#Region "Admin Menu Nav Events"

    Private Sub pnlGrabbar_Resize(ByVal sender As Object, ByVal e As EventArgs) _
      Handles pnlGrabbar.Resize

        'If the screen is sized while not maximized, center the grabbarhandle
        imgGrabbarHandle.Location = New Point((Me.pnlGrabbar.Size.Width - imgGrabbarHandle.Size.Width) \ 2, _
          (Me.pnlGrabbar.Size.Height - imgGrabbarHandle.Size.Height) \ 2)

    End Sub

    Private Sub Admin_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        'Event handlers for navigation panels
        AddHandler pnlNavParts.MouseEnter, AddressOf NavigationPanel_MouseEnter
        AddHandler pnlNavOrders.MouseEnter, AddressOf NavigationPanel_MouseEnter
        AddHandler pnlNavUsers.MouseEnter, AddressOf NavigationPanel_MouseEnter

        AddHandler pnlNavParts.MouseLeave, AddressOf NavigationPanel_MouseLeave
        AddHandler pnlNavOrders.MouseLeave, AddressOf NavigationPanel_MouseLeave
        AddHandler pnlNavUsers.MouseLeave, AddressOf NavigationPanel_MouseLeave

        AddHandler pnlNavParts.MouseUp, AddressOf NavigationPanel_MouseUp
        AddHandler pnlNavOrders.MouseUp, AddressOf NavigationPanel_MouseUp
        AddHandler pnlNavUsers.MouseUp, AddressOf NavigationPanel_MouseUp

        'Event handlers for childcontrols of the navigation panels
        AddHandler lblParts.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler lblOrders.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler lblUsers.MouseEnter, AddressOf NavigationChildControl_MouseEnter

        AddHandler lblParts.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler lblOrders.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler lblUsers.MouseLeave, AddressOf NavigationChildControl_MouseLeave

        AddHandler lblParts.MouseUp, AddressOf NavigationChildControl_MouseUp
        AddHandler lblOrders.MouseUp, AddressOf NavigationChildControl_MouseUp
        AddHandler lblUsers.MouseUp, AddressOf NavigationChildControl_MouseUp

        'Event handlers for childcontrols of the navigation panels
        AddHandler imgProjects.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler imgGroups.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler imgUsers.MouseEnter, AddressOf NavigationChildControl_MouseEnter

        AddHandler imgProjects.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler imgGroups.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler imgUsers.MouseLeave, AddressOf NavigationChildControl_MouseLeave

        AddHandler imgProjects.MouseUp, AddressOf NavigationChildControl_MouseUp
        AddHandler imgGroups.MouseUp, AddressOf NavigationChildControl_MouseUp
        AddHandler imgUsers.MouseUp, AddressOf NavigationChildControl_MouseUp

        'Prepare the status bar
        ToolStripStatus.Text = "Loading..."
        ToolStripDate.Text = Date.Today()

        strAppTitle = My.Application.Info.Title

        Me.Show()
        Me.Refresh()

        LoadProjects()
        LoadGroups()
        LoadUsers()
        ToolStripStatus.Text = "Ready"

    End Sub

#End Region

#Region "File"

    Private Sub FileNew()

        'Clears the textboxes
        Select Case strActiveScreen
            Case "Parts"
                txtProjectID.Text = String.Empty
                txtProjectName.Text = String.Empty
                txtProjectDescription.Text = String.Empty
                txtPartCode.Text = String.Empty
                txtSequenceNumber.Text = String.Empty
                txtProjectUpdateDate.Text = String.Empty
            Case "Orders"
                txtGroupID.Text = String.Empty
                txtGroupName.Text = String.Empty
                txtGroupDescription.Text = String.Empty
                txtQuantityUnits.Text = String.Empty
                txtOverallCost.Text = String.Empty
                txtGroupUpdateDate.Text = String.Empty
            Case "Users"
                txtUserID.Text = String.Empty
                optStatusActive.Checked = True
                txtLogin.Text = String.Empty
                txtPassword.Text = String.Empty
                txtFirstName.Text = String.Empty
                txtLastName.Text = String.Empty
                cboUserGroup.SelectedIndex = -1
                cboUserManager.SelectedIndex = -1
                txtUserUpdateDate.Text = String.Empty
        End Select

    End Sub

#End Region

#Region "Edit"

    Private Sub EditUndo()
        'Basic undo functionality for all applicable textboxes

        'Create control variables
        Dim objControl As Control
        Dim objSubControl As Control
        Dim objTextBox As TextBox

        'Loop through the controls
        For Each objControl In pnlScreens.Controls

            'Find each panel
            If TypeOf objControl Is Panel Then

                'Find each groupbox in the found panels
                For Each objSubControl In objControl.Controls

                    If TypeOf objSubControl Is GroupBox Then

                        'Find the groupbox that is active
                        For Each objTextBoxControl As Control In objSubControl.Controls

                            'Check for a textbox
                            If TypeOf objTextBoxControl Is TextBox Then

                                'Check if the active control is focused and undo
                                If objTextBoxControl.Focused = True Then

                                    'Convert to texbox and run undo functionality
                                    objTextBox = CType(objTextBoxControl, TextBox)
                                    If objTextBox.CanUndo = True Then objTextBox.Undo()

                                    Exit Sub

                                End If


                            End If

                        Next objTextBoxControl

                    End If

                Next objSubControl

            End If

        Next objControl

    End Sub

    Private Sub EditCut()

        'Create control variables
        Dim objControl As Control
        Dim objSubControl As Control
        Dim objTextBox As TextBox

        'Loop through the controls
        For Each objControl In pnlScreens.Controls

            'Find each panel
            If TypeOf objControl Is Panel Then

                'Find each groupbox in the found panels
                For Each objSubControl In objControl.Controls

                    If TypeOf objSubControl Is GroupBox Then

                        'Find the groupbox that is active
                        For Each objTextBoxControl As Control In objSubControl.Controls

                            'Check for a textbox
                            If TypeOf objTextBoxControl Is TextBox Then

                                'Check if the active control is focused and cut
                                If objTextBoxControl.Focused = True Then

                                    'Convert to texbox and run cut functionality
                                    objTextBox = CType(objTextBoxControl, TextBox)
                                    If objTextBox.SelectionLength > 0 Then objTextBox.Cut()

                                    Exit Sub

                                End If


                            End If

                        Next objTextBoxControl

                    End If

                Next objSubControl

            End If

        Next objControl

    End Sub

    Private Sub EditCopy()

        'Create control variables
        Dim objControl As Control
        Dim objSubControl As Control
        Dim objTextBox As TextBox

        'Loop through the controls
        For Each objControl In pnlScreens.Controls

            'Find each panel
            If TypeOf objControl Is Panel Then

                'Find each groupbox in the found panels
                For Each objSubControl In objControl.Controls

                    If TypeOf objSubControl Is GroupBox Then

                        'Find the groupbox that is active
                        For Each objTextBoxControl As Control In objSubControl.Controls

                            'Check for a textbox
                            If TypeOf objTextBoxControl Is TextBox Then

                                'Check if the active control is focused and copy
                                If objTextBoxControl.Focused = True Then

                                    'Convert to texbox and run copy functionality
                                    objTextBox = CType(objTextBoxControl, TextBox)
                                    If objTextBox.SelectionLength > 0 Then objTextBox.Copy()

                                    Exit Sub

                                End If


                            End If

                        Next objTextBoxControl

                    End If

                Next objSubControl

            End If

        Next objControl

    End Sub

    Private Sub EditPaste()

        'Create control variables
        Dim objControl As Control
        Dim objSubControl As Control
        Dim objTextBox As TextBox

        'Loop through the controls
        For Each objControl In pnlScreens.Controls

            'Find each panel
            If TypeOf objControl Is Panel Then

                'Find each groupbox in the found panels
                For Each objSubControl In objControl.Controls

                    If TypeOf objSubControl Is GroupBox Then

                        'Find the groupbox that is active
                        For Each objTextBoxControl As Control In objSubControl.Controls

                            'Check for a textbox
                            If TypeOf objTextBoxControl Is TextBox Then

                                'Check if the active control is focused and paste
                                If objTextBoxControl.Focused = True Then

                                    'Convert to texbox and run paste functionality
                                    objTextBox = CType(objTextBoxControl, TextBox)
                                    If Clipboard.GetDataObject().GetDataPresent(DataFormats.Text) Then objTextBox.Paste()

                                    Exit Sub

                                End If


                            End If

                        Next objTextBoxControl

                    End If

                Next objSubControl

            End If

        Next objControl

    End Sub

    Private Sub EditSelectAll()

        'Create control variables
        Dim objControl As Control
        Dim objSubControl As Control
        Dim objTextBox As TextBox

        'Loop through the controls
        For Each objControl In pnlScreens.Controls

            'Find each panel
            If TypeOf objControl Is Panel Then

                'Find each groupbox in the found panels
                For Each objSubControl In objControl.Controls

                    'Find the groupbox that is active
                    If TypeOf objSubControl Is GroupBox Then


                        For Each objTextBoxControl As Control In objSubControl.Controls

                            'Check for a textbox
                            If TypeOf objTextBoxControl Is TextBox Then

                                'Check if the active control is focused and select all
                                If objTextBoxControl.Focused = True Then

                                    'Convert to texbox and run selectall functionality
                                    objTextBox = CType(objTextBoxControl, TextBox)
                                    objTextBox.SelectAll()

                                    Exit Sub

                                End If

                            End If

                        Next objTextBoxControl

                    End If

                Next objSubControl

            End If

        Next objControl

    End Sub

#End Region

#Region "Menu Event Handlers"

#Region "File"

    Private Sub newToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles newToolStripMenuItem.Click

        FileNew()

    End Sub

    Private Sub exitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles exitToolStripMenuItem.Click

        Application.Exit()

    End Sub

#End Region

#Region "Edit"

    Private Sub undoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles undoToolStripMenuItem.Click

        EditUndo()

    End Sub

    Private Sub cutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cutToolStripMenuItem.Click

        EditCut()

    End Sub

    Private Sub copyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles copyToolStripMenuItem.Click

        EditCopy()

    End Sub

    Private Sub pasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pasteToolStripMenuItem.Click

        EditPaste()

    End Sub

    Private Sub selectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles selectAllToolStripMenuItem.Click

        EditSelectAll()

    End Sub

#End Region

#Region "View"

    Private Sub PartsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PartsToolStripMenuItem.Click

        Navigate("pnlNavParts")
        pnlNavParts.BackgroundImage = imlNavigation.Images(ImageSelected)

    End Sub

    Private Sub OrdersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OrdersToolStripMenuItem.Click

        Navigate("pnlNavOrders")
        pnlNavOrders.BackgroundImage = imlNavigation.Images(ImageSelected)

    End Sub

    Private Sub UsersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UsersToolStripMenuItem.Click

        Navigate("pnlNavUsers")
        pnlNavUsers.BackgroundImage = imlNavigation.Images(ImageSelected)

    End Sub

#End Region

#Region "Actions"

    Private Sub AddToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddToolStripMenuItem.Click

        ActionAdd()

    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateToolStripMenuItem.Click

        ActionUpdate()

    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteToolStripMenuItem.Click

        ActionDelete()

    End Sub


#End Region

#Region "Help"

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles aboutToolStripMenuItem.Click

        Dim objAbout As New About

        objAbout.ShowDialog(Me)
        objAbout.Dispose()
        objAbout = Nothing

    End Sub

#End Region

#Region "ToolStrip"

    Private Sub newToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles newToolStripButton.Click

        FileNew()

    End Sub

    Private Sub cutToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cutToolStripButton.Click

        EditCut()

    End Sub

    Private Sub copyToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles copyToolStripButton.Click

        EditCopy()

    End Sub

    Private Sub pasteToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pasteToolStripButton.Click

        EditPaste()

    End Sub

    Private Sub UndoToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UndoToolStripButton.Click

        EditUndo()

    End Sub

    Private Sub AddToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddToolStripButton.Click

        ActionAdd()

    End Sub

    Private Sub UpdateToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateToolStripButton.Click

        ActionUpdate()

    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteToolStripButton.Click

        ActionDelete()

    End Sub

#End Region

#End Region

#Region "Action Methods"

    Private Sub ActionAdd()

        'Insert a new record for the active screen
        Using objData As New WDABase

            Try

                Select Case strActiveScreen

                    Case "Parts"
                        objData.SQL = "usp_InsertProject"
                        objData.InitializeCommand()
                        objData.AddParameter("@PartID", OleDbType.Guid, 16, Guid.NewGuid())
                        objData.AddParameter("@PartName", OleDbType.VarChar, 50, txtProjectName.Text)
                        objData.AddParameter("@PartCode", OleDbType.VarChar, 50, txtPartCode.Text)
                        objData.AddParameter("@PartDescription", OleDbType.LongVarChar, txtProjectDescription.Text.Length, txtProjectDescription.Text)
                        objData.AddParameter("@SequenceNumber", OleDbType.UnsignedTinyInt, 1, CByte(txtSequenceNumber.Text))
                        objData.OpenConnection()
                        intRowsAffected = objData.Command.ExecuteNonQuery()
                        objData.CloseConnection()

                        If intRowsAffected = 0 Then Throw New Exception("Insert Part Failed")

                        txtProjectName.Text = String.Empty
                        txtProjectDescription.Text = String.Empty
                        txtSequenceNumber.Text = String.Empty
                        txtPartCode.Text = String.Empty
                        LoadProjects()

                    Case "Orders"
                        objData.SQL = "usp_InsertGroup"
                        objData.InitializeCommand()
                        objData.AddParameter("@OrderID", OleDbType.Guid, 16, Guid.NewGuid())
                        objData.AddParameter("@OrderName", OleDbType.VarChar, 50, txtGroupName.Text)
                        objData.AddParameter("@OrderDescription", OleDbType.LongVarChar, txtGroupDescription.Text.Length, txtGroupDescription.Text)
                        objData.AddParameter("@QuantityUnits", OleDbType.Integer, 500, txtQuantityUnits.Text)
                        objData.AddParameter("@UnitPrice", OleDbType.Numeric, 50, txtOverallCost.Text)
                        objData.OpenConnection()
                        intRowsAffected = objData.Command.ExecuteNonQuery()
                        objData.CloseConnection()

                        If intRowsAffected = 0 Then Throw New Exception("Insert Order Failed")

                        txtGroupName.Text = String.Empty
                        txtGroupDescription.Text = String.Empty
                        txtQuantityUnits.Text = String.Empty
                        txtOverallCost.Text = String.Empty
                        LoadGroups()

                    Case "Users"
                        objData.SQL = "usp_InsertUser"
                        objData.InitializeCommand()
                        objData.AddParameter("@UserID", OleDbType.Guid, 16, Guid.NewGuid())
                        objData.AddParameter("@Login", OleDbType.VarChar, 50, txtLogin.Text)
                        objData.AddParameter("@Password", OleDbType.VarChar, 64, Login.HashPassword(txtPassword.Text))
                        objData.AddParameter("@FirstName", OleDbType.VarChar, 50, txtFirstName.Text)
                        objData.AddParameter("@LastName", OleDbType.VarChar, 50, txtLastName.Text)
                        objData.OpenConnection()
                        intRowsAffected = objData.Command.ExecuteNonQuery()
                        objData.CloseConnection()

                        If intRowsAffected = 0 Then Throw New Exception("Insert User Failed")

                        txtLogin.Text = String.Empty
                        txtFirstName.Text = String.Empty
                        txtLastName.Text = String.Empty
                        txtPassword.Text = String.Empty
                        LoadUsers()

                End Select

                ToolStripStatus.Text = "Record Added"

            Catch ExceptionErr As Exception
                MessageBox.Show(ExceptionErr.Message, strAppTitle)
            End Try

        End Using

    End Sub

#End Region

End Class
