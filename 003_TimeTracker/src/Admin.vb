Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb

Partial Public Class Admin
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cboUserGroup As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboUserManager As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents cboUserRole As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtUserUpdateDate As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents pnlNavGroups As System.Windows.Forms.Panel
    Friend WithEvents lblGroups As System.Windows.Forms.Label
    Friend WithEvents imgGroups As System.Windows.Forms.PictureBox
    Friend WithEvents FindToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
#End Region

#Region "Subroutines"
    ''' <summary>
    ''' Only the three panel names below get screen labels and options. Any other panel is filled
    ''' but leaves labels, options and strActiveScreen as they were. strActiveScreen must hold
    ''' exactly "Projects", "Groups" or "Users", because FileNew matches on these strings.
    ''' </summary>
    Private Sub DockPanel(ByRef objPanel As Panel)
        ' Name : DockPanel
        ' Usage : Used to maximize a panel to the size of the screen panel set.
        '         Changes the labeling of the screen to the screen without a shortcut/navigation panel.
        '         used in conjunction with the UnDockPanel method below.
        ' Date Created : May 23, 2004
        ' Parameters : objPanel object
        ' Purpose : To handle the docking of panels to the screen panel set
        ' *******************************************************************

        ' Dock the current panel to the screen panel set
        objPanel.Dock = DockStyle.Fill
        ' Mono does not always move an undocked panel's window off the screen, so the docked one goes in front.
        objPanel.BringToFront()

        ' Set all Options controls to visible
        optOption1.Visible = True
        ' All four options are made visible first because the Groups screen hides optOption4.
        ' Without this reset it would stay hidden after switching to Projects or Users.
        optOption2.Visible = True
        optOption3.Visible = True
        optOption4.Visible = True

        ' Each case checks one default option; this code never unchecks the others itself.
        Select Case objPanel.Name
            Case "pnlProjects"
                strActiveScreen = "Projects"
                lblCurrentScreen.Text = "Projects"
                lblAllScreens.Text = "All Projects"

                imgScreen.Image = imgProjects.Image
                lblScreen.Text = "Projects"

                optOption1.Text = "Name"
                optOption2.Text = "Description"
                optOption3.Text = "Sequence Number"
                optOption3.Checked = True
                optOption4.Text = "Date"
            Case "pnlGroups"
                strActiveScreen = "Groups"
                lblCurrentScreen.Text = "Groups"
                lblAllScreens.Text = "All Groups"

                imgScreen.Image = imgGroups.Image
                lblScreen.Text = "Groups"

                optOption1.Text = "Name"
                optOption1.Checked = True
                optOption2.Text = "Description"
                optOption3.Text = "Date"
                optOption4.Visible = False

            Case "pnlUsers"
                strActiveScreen = "Users"
                lblCurrentScreen.Text = "Users"
                lblAllScreens.Text = "All Users"

                imgScreen.Image = imgUsers.Image
                lblScreen.Text = "Users"

                optOption1.Text = "Login"
                optOption2.Text = "Name"
                optOption2.Checked = True
                optOption3.Text = "Email"
                optOption4.Text = "Status"
        End Select
    End Sub

    ''' <summary>
    ''' Setting Dock to None alone keeps the panel's last filled bounds, so it would still cover the
    ''' docked screen. Moving it to 5000,5000 puts it outside the visible area. Image index 1 is
    ''' what every entry not being selected receives.
    ''' </summary>
    Private Sub UnDockPanel(ByRef objPanel As Panel, ByRef objNavControl As Control)
        ' Name : UnDockPanel
        ' Usage : Used to return a panel to it's shortcut/navigation position.
        '         Changes the display of the shortcut/navigation panel.
        '         used in conjunction with the DockPanel method above.
        ' Date Created : May 23, 2004
        ' Parameters : objPanel object and objNavControl
        ' Purpose : To handle the docking back of panels to their shortcut/navigation position
        ' *******************************************************************

        ' Dock the current panel to it's shortcut/navigation position
        objPanel.Dock = DockStyle.None

        ' Move the panel to an off-screen position
        objPanel.Location = New System.Drawing.Point(5000, 5000)

        ' Change the shortcut/navigation background image
        objNavControl.BackgroundImage = imlNavigation.Images.Item(1)


    End Sub

    ''' <summary>
    ''' Docks the screen whose navigation entry matches Shortcut and undocks the other two. A
    ''' Shortcut that matches none of the three names leaves every screen undocked and off screen.
    ''' The selected entry's image is never set here, so callers set it themselves.
    ''' </summary>
    Private Sub Navigate(ByVal Shortcut As String)
        ' Name : Navigate
        ' Usage : Used to determine the calling panel being selected.
        ' Date Created : May 23, 2004
        ' Parameters : Shortcut name
        ' Purpose : To perform the navigation methods based on selected shortcut
        ' *******************************************************************

        Dim objControl As Control ' control variable
        ' Only direct children of pnlNavigationBackground are visited. A navigation panel nested
        ' in another container is never docked or undocked.
        For Each objControl In pnlNavigationBackground.Controls ' Find all the controls in the shortcut/navigation panel

            If TypeOf (objControl) Is Panel Then ' test if the control type equals a panel object

                Select Case objControl.Name ' test the name of the control object

                    Case "pnlNavProjects"
                        If Shortcut = "pnlNavProjects" Then
                            Call DockPanel(pnlProjects)
                        Else
                            Call UnDockPanel(pnlProjects, objControl)
                        End If

                    Case "pnlNavGroups"
                        If Shortcut = "pnlNavGroups" Then
                            Call DockPanel(pnlGroups)
                        Else
                            Call UnDockPanel(pnlGroups, objControl)
                        End If

                    Case "pnlNavUsers"
                        If Shortcut = "pnlNavUsers" Then
                            Call DockPanel(pnlUsers)
                        Else
                            Call UnDockPanel(pnlUsers, objControl)
                        End If

                End Select

            End If

        Next objControl ' Inspect the next control

    End Sub

    ''' <summary>
    ''' imgCurrentNavImage is one field shared by all three navigation panels. It stays right only
    ''' while each MouseEnter is followed by a MouseLeave on the same panel before another panel is
    ''' entered. Sender is late bound, so a control without BackgroundImage or Cursor fails only at
    ''' run time.
    ''' </summary>
    Private Sub NavigationPanel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Name : NavigationPanel_MouseEnter
        ' Usage : Used to change the cursor and check state of the shortcut/navigation panel selection it is
        '           called from.
        ' Date Created : May 23, 2004
        ' Parameters : sender object
        ' Purpose : Change the look of the Navigation Panel when mouse enters the area
        ' *******************************************************************

        imgCurrentNavImage = sender.backgroundimage ' get the current image

        sender.backgroundimage = imlNavigation.Images.Item(2) ' change the image to the selected look
        sender.Cursor = Cursors.Hand ' change the cursor to the hand

    End Sub

    ''' <summary>
    ''' Restores whatever MouseEnter or MouseUp stored last, which is not always this panel's own
    ''' earlier image.
    ''' </summary>
    Private Sub NavigationPanel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Name : NavigationPanel_MouseLeave
        ' Usage : Used to change the cursor and check state of the shortcut/navigation panel selection it is
        '           called from.
        ' Date Created : May 23, 2004
        ' Parameters : sender object
        ' Purpose : Change the look of the Navigation Panel when mouse leaves the area
        ' *******************************************************************

        sender.backgroundimage = imgCurrentNavImage ' restore the previous image
        sender.Cursor = Cursors.Default ' change the cursor to the default


    End Sub

    ''' <summary>
    ''' The saved image is reset to index 0 before navigating. The MouseLeave that follows this
    ''' click then restores the selected look instead of the hover image that MouseEnter saved.
    ''' </summary>
    Private Sub NavigationPanel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Name : NavigationPanel_MouseUp
        ' Usage : Used to navigate to the shortcut/navigation panel selection it is
        '           called from.
        ' Date Created : May 23, 2004
        ' Parameters : sender object
        ' Purpose : Navigate to the selected panel when the mouse button is released
        ' *******************************************************************

        imgCurrentNavImage = imlNavigation.Images.Item(0)
        ' The sender's Name becomes the shortcut, so each navigation panel's name must equal one
        ' that Navigate matches. A child label or picture reaches here through its Parent, never
        ' with its own name.
        Navigate(sender.name)

    End Sub

    ''' <summary>
    ''' Labels and pictures on a navigation panel forward to their Parent, so hovering or clicking
    ''' them acts on the panel itself. This holds only while each of them sits directly on its
    ''' navigation panel.
    ''' </summary>
    Private Sub NavigationChildControl_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Name : NavigationChildControl_MouseEnter
        ' Usage : Used to call the NavigationPanel_MouseEnter() Method for sender.
        ' Date Created : May 23, 2004
        ' Parameters : sender object
        ' Purpose : To call the NavigationPanel_MouseEnter() Method
        ' *******************************************************************

        ' call the Navigation Panel method for the caller control
        NavigationPanel_MouseEnter(sender.Parent, e)

    End Sub

    Private Sub NavigationChildControl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Name : NavigationChildControl_MouseLeave
        ' Usage : Used to call the NavigationPanel_MouseLeave() Method for sender.
        ' Date Created : May 23, 2004
        ' Parameters : sender object
        ' Purpose : To call the NavigationPanel_MouseLeave() Method
        ' *******************************************************************

        ' call the Navigation Panel method for the caller control
        NavigationPanel_MouseLeave(sender.Parent, e)

    End Sub

    Private Sub NavigationChildControl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Name : NavigationChildControl_MouseUp
        ' Usage : Used to call the NavigationPanel_MouseUp() Method for sender.
        ' Date Created : May 23, 2004
        ' Parameters : sender object
        ' Purpose : To call the NavigationPanel_MouseUp() Method
        ' *******************************************************************

        ' call the Navigation Panel method for the caller control
        NavigationPanel_MouseUp(sender.parent, e)

    End Sub

    ''' <summary>
    ''' Integer division keeps the location whole. For example, a 201 by 40 panel with a 50 by 16
    ''' image puts the image at (75, 12). An image larger than the panel gets a negative coordinate
    ''' and overhangs both edges equally.
    ''' </summary>
    Private Sub pnlGrabbar_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlGrabbar.Resize
        ' Name : pnlGrabbar_Resize
        ' Usage : Used to center the grabbar image on the grabbar panel.
        ' Date Created : April 15, 2004
        ' Parameters : sender object
        ' Purpose : To resize the Grabbar Panel, changing the Grabbar image's location
        ' *******************************************************************


        ' Center the grabbar image on the panel when resized
        imgGrabbarHandle.Location = New System.Drawing.Point( _
     (pnlGrabbar.Size.Width - imgGrabbarHandle.Size.Width) \ 2, _
     (pnlGrabbar.Size.Height - imgGrabbarHandle.Size.Height) \ 2 _
     )

    End Sub

    ''' <summary>
    ''' Each AddHandler adds another subscription. Running this more than once would make every
    ''' navigation event call its handler once per run.
    ''' </summary>
    Private Sub Admin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Add event handlers
        AddHandler pnlNavProjects.MouseEnter, AddressOf NavigationPanel_MouseEnter
        AddHandler pnlNavGroups.MouseEnter, AddressOf NavigationPanel_MouseEnter
        AddHandler pnlNavUsers.MouseEnter, AddressOf NavigationPanel_MouseEnter
        AddHandler pnlNavProjects.MouseLeave, AddressOf NavigationPanel_MouseLeave
        AddHandler pnlNavGroups.MouseLeave, AddressOf NavigationPanel_MouseLeave
        AddHandler pnlNavUsers.MouseLeave, AddressOf NavigationPanel_MouseLeave
        AddHandler pnlNavProjects.MouseUp, AddressOf NavigationPanel_MouseUp
        AddHandler pnlNavGroups.MouseUp, AddressOf NavigationPanel_MouseUp
        AddHandler pnlNavUsers.MouseUp, AddressOf NavigationPanel_MouseUp

        AddHandler lblProjects.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler lblGroups.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler lblUsers.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler lblProjects.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler lblGroups.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler lblUsers.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler lblProjects.MouseUp, AddressOf NavigationChildControl_MouseUp
        AddHandler lblGroups.MouseUp, AddressOf NavigationChildControl_MouseUp
        AddHandler lblUsers.MouseUp, AddressOf NavigationChildControl_MouseUp

        AddHandler imgProjects.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler imgGroups.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler imgUsers.MouseEnter, AddressOf NavigationChildControl_MouseEnter
        AddHandler imgProjects.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler imgGroups.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler imgUsers.MouseLeave, AddressOf NavigationChildControl_MouseLeave
        AddHandler imgProjects.MouseUp, AddressOf NavigationChildControl_MouseUp
        AddHandler imgGroups.MouseUp, AddressOf NavigationChildControl_MouseUp
        AddHandler imgUsers.MouseUp, AddressOf NavigationChildControl_MouseUp

        ' Let the user know what's happening.
        ToolStripStatus.Text = "Loading..."

        ' Set the current date.
        ToolStripDate.Text = CStr(Date.Today)

        ' Determine the title of the application.
        strAppTitle = My.Application.Info.Title

        ' Now, show the form and set users active screens.
        Me.Show()
        ProjectsToolStripMenuItem.PerformClick()

        ' Show alone only queues painting. Refresh paints the form and the "Loading..." status
        ' now, before LoadProjects runs on the same thread.
        Me.Refresh()

        ' Load the Projects and the Groups.
        LoadProjects()
        LoadGroups()

        ' Finished loading everything.
        ToolStripStatus.Text = "Ready"

    End Sub

    ''' <summary>
    ''' Clears only the screen named by strActiveScreen; any other value clears nothing.
    ''' </summary>
    Private Sub FileNew()
        ' Name : FileNew
        ' Called By : newToolStripMenuItem_Click
        ' Usage : Clears all the text boxes to start a new entry.
        ' Date Created : April 15, 2004
        ' Parameters : None
        ' Purpose : Clear fields
        ' *******************************************************************

        Select Case strActiveScreen
            ' Clear project information
            Case "Projects"
                txtProjectID.Text = String.Empty
                txtProjectName.Text = String.Empty
                txtProjectDescription.Text = String.Empty
                txtSequenceNumber.Text = String.Empty
                txtProjectUpdateDate.Text = String.Empty

            Case "Groups"
                txtGroupID.Text = String.Empty
                txtGroupName.Text = String.Empty
                txtGroupDescription.Text = String.Empty
                txtGroupUpdateDate.Text = String.Empty

            ' The status goes back to active and each combo box to index -1. A new user therefore
            ' starts with no group, manager or role chosen.
            Case "Users"
                txtUserID.Text = String.Empty
                optStatusActive.Checked = True
                txtLogin.Text = String.Empty
                txtPassword.Text = String.Empty
                txtFirstName.Text = String.Empty
                txtLastName.Text = String.Empty
                txtEmail.Text = String.Empty
                txtPhone.Text = String.Empty
                cboUserGroup.SelectedIndex = -1
                cboUserManager.SelectedIndex = -1
                cboUserRole.SelectedIndex = -1
                txtUserUpdateDate.Text = String.Empty
        End Select
    End Sub


    ''' <summary>
    ''' Only TextBoxes at one depth are searched: pnlScreens, then a Panel, then a GroupBox, then
    ''' the TextBox. A focused box placed anywhere else, or a focused control of another type, is
    ''' ignored and nothing happens. EditCut, EditCopy, EditPaste and EditSelectAll repeat the same
    ''' search.
    ''' </summary>
    Private Sub EditUndo()
        ' Name : EditUndo
        ' Usage : Finds the correct control and reverts back to previous value.
        ' Date Created : May 3, 2004
        ' Parameters : None
        ' Purpose : To provide undo capabilities
        ' *******************************************************************

        Dim objControl As Control
        Dim objControl2 As Control
        Dim objControl3 As Control
        ' Set a TextBox object variable to the focused control.
        Dim objTextBox As TextBox
        ' Inspect each control in the collectin
        For Each objControl In pnlScreens.Controls
            If TypeOf objControl Is Panel Then
                For Each objControl2 In objControl.Controls
                    If TypeOf objControl2 Is GroupBox Then
                        For Each objControl3 In objControl2.Controls
                            If TypeOf objControl3 Is TextBox Then
                                If objControl3.Focused Then
                                    ' Assigning a Control to a TextBox without a cast compiles
                                    ' only with Option Strict Off. The TypeOf test above makes the
                                    ' conversion succeed.
                                    objTextBox = objControl3
                                    If objTextBox.CanUndo Then
                                        objTextBox.Undo()
                                    End If
                                    ' The search ends at the focused box even when nothing could
                                    ' be undone, since only one control holds the focus.
                                    Exit Sub
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub EditCut()
        ' Name : EditCut
        ' Usage : Finds the correct control and cuts selected text from control.
        ' Date Created : May 3, 2004
        ' Parameters : None
        ' Purpose : To provide cut capabilities
        ' *******************************************************************

        Dim objControl As Control
        Dim objControl2 As Control
        Dim objControl3 As Control
        ' Set a TextBox object variable to the focused control.
        Dim objTextBox As TextBox
        ' Inspect each control in the collectin
        For Each objControl In pnlScreens.Controls
            If TypeOf objControl Is Panel Then
                For Each objControl2 In objControl.Controls
                    If TypeOf objControl2 Is GroupBox Then
                        For Each objControl3 In objControl2.Controls
                            If TypeOf objControl3 Is TextBox Then
                                If objControl3.Focused Then
                                    objTextBox = objControl3
                                    ' Cuts only when text is selected. A focused box with no
                                    ' selection ends the search without touching the clipboard.
                                    If objTextBox.SelectionLength > 0 Then
                                        objTextBox.Cut()
                                    End If
                                    Exit Sub
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub EditCopy()
        ' Name : EditCopy
        ' Usage : Finds the correct control and copies selected text from control to clipboard.
        ' Date Created : May 3, 2004
        ' Parameters : None
        ' Purpose : To provide copy capabilities
        ' *******************************************************************

        Dim objControl As Control
        Dim objControl2 As Control
        Dim objControl3 As Control
        ' Set a TextBox object variable to the focused control.
        Dim objTextBox As TextBox
        ' Inspect each control in the collectin
        For Each objControl In pnlScreens.Controls
            If TypeOf objControl Is Panel Then
                For Each objControl2 In objControl.Controls
                    If TypeOf objControl2 Is GroupBox Then
                        For Each objControl3 In objControl2.Controls
                            If TypeOf objControl3 Is TextBox Then
                                If objControl3.Focused Then
                                    objTextBox = objControl3
                                    ' Copies only when text is selected, so an empty selection
                                    ' leaves the clipboard as it was.
                                    If objTextBox.SelectionLength > 0 Then
                                        objTextBox.Copy()
                                    End If
                                    Exit Sub
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub EditPaste()
        ' Name : EditPaste
        ' Usage : Finds the correct control and pastes selected text from clipboard to control.
        ' Date Created : May 3, 2004
        ' Parameters : None
        ' Purpose : To provide paste capabilities
        ' *******************************************************************

        Dim objControl As Control
        Dim objControl2 As Control
        Dim objControl3 As Control
        ' Set a TextBox object variable to the focused control.
        Dim objTextBox As TextBox
        ' Inspect each control in the collectin
        For Each objControl In pnlScreens.Controls
            If TypeOf objControl Is Panel Then
                For Each objControl2 In objControl.Controls
                    If TypeOf objControl2 Is GroupBox Then
                        For Each objControl3 In objControl2.Controls
                            If TypeOf objControl3 Is TextBox Then
                                If objControl3.Focused Then
                                    objTextBox = objControl3
                                    ' Pastes only when the clipboard holds data in text format;
                                    ' otherwise the focused box is left unchanged.
                                    If System.Windows.Forms.Clipboard.GetDataObject.GetDataPresent(DataFormats.Text) Then
                                        objTextBox.Paste()
                                    End If
                                    Exit Sub
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub EditSelectAll()
        ' Name : EditSelectAll
        ' Usage : Finds the correct control and selects all text from control.
        ' Date Created : May 3, 2004
        ' Parameters : None
        ' Purpose : To provide selects all capabilities
        ' *******************************************************************

        Dim objControl As Control
        Dim objControl2 As Control
        Dim objControl3 As Control
        ' Set a TextBox object variable to the focused control.
        Dim objTextBox As TextBox
        ' Inspect each control in the collectin
        For Each objControl In pnlScreens.Controls
            If TypeOf objControl Is Panel Then
                For Each objControl2 In objControl.Controls
                    If TypeOf objControl2 Is GroupBox Then
                        For Each objControl3 In objControl2.Controls
                            If TypeOf objControl3 Is TextBox Then
                                If objControl3.Focused Then
                                    objTextBox = objControl3
                                    ' Unlike the other edit commands, select-all has no
                                    ' precondition and always acts on the focused box.
                                    objTextBox.SelectAll()
                                    Exit Sub
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next

    End Sub

#End Region

#Region "Events"
    Private Sub newToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newToolStripMenuItem.Click
        FileNew()
    End Sub

    Private Sub exitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub undoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles undoToolStripMenuItem.Click
        EditUndo()
    End Sub

    Private Sub cutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cutToolStripMenuItem.Click
        EditCut()
    End Sub

    Private Sub copyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles copyToolStripMenuItem.Click
        EditCopy()
    End Sub

    Private Sub pasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pasteToolStripMenuItem.Click
        EditPaste()
    End Sub

    Private Sub selectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles selectAllToolStripMenuItem.Click
        EditSelectAll()
    End Sub

    ''' <summary>
    ''' Navigate leaves the selected entry's image alone, so the menu choice sets index 0 here. No
    ''' mouse event follows to restore it.
    ''' </summary>
    Private Sub ProjectsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProjectsToolStripMenuItem.Click
        Navigate("pnlNavProjects")
        pnlNavProjects.BackgroundImage = imlNavigation.Images.Item(0)
    End Sub

    ''' <summary>
    ''' Same as the Projects menu choice, for the Groups screen.
    ''' </summary>
    Private Sub GroupsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupsToolStripMenuItem.Click
        Navigate("pnlNavGroups")
        pnlNavGroups.BackgroundImage = imlNavigation.Images.Item(0)
    End Sub

#End Region


End Class
