<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Admin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Admin))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.fileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.newToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.exitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.editToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.undoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.copyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.selectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProjectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupProjectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RolesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.helpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.aboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.newToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.cutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.copyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.pasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.UndoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AddToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.UpdateToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.FindToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripDate = New System.Windows.Forms.ToolStripStatusLabel
        Me.imlNavigation = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlBackground = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.pnlNavigationBackground = New System.Windows.Forms.Panel
        Me.pnlGrabbar = New System.Windows.Forms.Panel
        Me.imgGrabbarHandle = New System.Windows.Forms.PictureBox
        Me.pnlNavProjects = New System.Windows.Forms.Panel
        Me.lblProjects = New System.Windows.Forms.Label
        Me.imgProjects = New System.Windows.Forms.PictureBox
        Me.pnlNavGroups = New System.Windows.Forms.Panel
        Me.lblGroups = New System.Windows.Forms.Label
        Me.imgGroups = New System.Windows.Forms.PictureBox
        Me.pnlNavUsers = New System.Windows.Forms.Panel
        Me.lblUsers = New System.Windows.Forms.Label
        Me.imgUsers = New System.Windows.Forms.PictureBox
        Me.pnlSeparator = New System.Windows.Forms.Panel
        Me.pnlNavigationCurrentViewOptions = New System.Windows.Forms.Panel
        Me.optOption4 = New System.Windows.Forms.RadioButton
        Me.optOption3 = New System.Windows.Forms.RadioButton
        Me.optOption2 = New System.Windows.Forms.RadioButton
        Me.optOption1 = New System.Windows.Forms.RadioButton
        Me.pnlNavigationCurrentView = New System.Windows.Forms.Panel
        Me.lblCurrentView = New System.Windows.Forms.Label
        Me.pnlNavigationCurrentScreen = New System.Windows.Forms.Panel
        Me.lblScreen = New System.Windows.Forms.Label
        Me.imgScreen = New System.Windows.Forms.PictureBox
        Me.pnlNavigationTitle = New System.Windows.Forms.Panel
        Me.lblAllScreens = New System.Windows.Forms.Label
        Me.pnlCurrentScreen = New System.Windows.Forms.Panel
        Me.lblCurrentScreen = New System.Windows.Forms.Label
        Me.pnlScreens = New System.Windows.Forms.Panel
        Me.pnlUsers = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtUserUpdateDate = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.cboUserRole = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.cboUserManager = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cboUserGroup = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtLogin = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.optStatusSuspended = New System.Windows.Forms.RadioButton
        Me.optStatusActive = New System.Windows.Forms.RadioButton
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.lvwUsers = New System.Windows.Forms.ListView
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.pnlUsersTitle = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.pnlRoles = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtRoleUpdateDate = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtRanking = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtRoleDescription = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtRoleName = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtRoleID = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.lvwRoles = New System.Windows.Forms.ListView
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.pnlRolesTitle = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.pnlGroups = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtGroupUpdateDate = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtGroupDescription = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtGroupName = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtGroupID = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lvwGroups = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader
        Me.pnlGroupsTitle = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.pnlProjects = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtProjectUpdateDate = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSequenceNumber = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtProjectDescription = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtProjectName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtProjectID = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lvwProjects = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.pnlProjectsTitle = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlBackground.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlNavigationBackground.SuspendLayout()
        Me.pnlGrabbar.SuspendLayout()
        CType(Me.imgGrabbarHandle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavProjects.SuspendLayout()
        CType(Me.imgProjects, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavGroups.SuspendLayout()
        CType(Me.imgGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavUsers.SuspendLayout()
        CType(Me.imgUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavigationCurrentViewOptions.SuspendLayout()
        Me.pnlNavigationCurrentView.SuspendLayout()
        Me.pnlNavigationCurrentScreen.SuspendLayout()
        CType(Me.imgScreen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavigationTitle.SuspendLayout()
        Me.pnlCurrentScreen.SuspendLayout()
        Me.pnlScreens.SuspendLayout()
        Me.pnlUsers.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.pnlUsersTitle.SuspendLayout()
        Me.pnlRoles.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnlRolesTitle.SuspendLayout()
        Me.pnlGroups.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlGroupsTitle.SuspendLayout()
        Me.pnlProjects.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlProjectsTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileToolStripMenuItem, Me.editToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ActionToolStripMenuItem, Me.helpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(752, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'fileToolStripMenuItem
        '
        Me.fileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.newToolStripMenuItem, Me.toolStripSeparator, Me.exitToolStripMenuItem})
        Me.fileToolStripMenuItem.Name = "fileToolStripMenuItem"
        Me.fileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.fileToolStripMenuItem.Text = "&File"
        '
        'newToolStripMenuItem
        '
        Me.newToolStripMenuItem.Image = CType(resources.GetObject("newToolStripMenuItem.Image"), System.Drawing.Image)
        Me.newToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.newToolStripMenuItem.Name = "newToolStripMenuItem"
        Me.newToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.newToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.newToolStripMenuItem.Text = "&New"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(142, 6)
        '
        'exitToolStripMenuItem
        '
        Me.exitToolStripMenuItem.Name = "exitToolStripMenuItem"
        Me.exitToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.exitToolStripMenuItem.Text = "E&xit"
        '
        'editToolStripMenuItem
        '
        Me.editToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.undoToolStripMenuItem, Me.toolStripSeparator3, Me.cutToolStripMenuItem, Me.copyToolStripMenuItem, Me.pasteToolStripMenuItem, Me.toolStripSeparator4, Me.selectAllToolStripMenuItem})
        Me.editToolStripMenuItem.Name = "editToolStripMenuItem"
        Me.editToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.editToolStripMenuItem.Text = "&Edit"
        '
        'undoToolStripMenuItem
        '
        Me.undoToolStripMenuItem.Image = CType(resources.GetObject("undoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.undoToolStripMenuItem.Name = "undoToolStripMenuItem"
        Me.undoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.undoToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.undoToolStripMenuItem.Text = "&Undo"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(147, 6)
        '
        'cutToolStripMenuItem
        '
        Me.cutToolStripMenuItem.Image = CType(resources.GetObject("cutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.cutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cutToolStripMenuItem.Name = "cutToolStripMenuItem"
        Me.cutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.cutToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.cutToolStripMenuItem.Text = "Cu&t"
        '
        'copyToolStripMenuItem
        '
        Me.copyToolStripMenuItem.Image = CType(resources.GetObject("copyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.copyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.copyToolStripMenuItem.Name = "copyToolStripMenuItem"
        Me.copyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.copyToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.copyToolStripMenuItem.Text = "&Copy"
        '
        'pasteToolStripMenuItem
        '
        Me.pasteToolStripMenuItem.Image = CType(resources.GetObject("pasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.pasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.pasteToolStripMenuItem.Name = "pasteToolStripMenuItem"
        Me.pasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.pasteToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.pasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(147, 6)
        '
        'selectAllToolStripMenuItem
        '
        Me.selectAllToolStripMenuItem.Name = "selectAllToolStripMenuItem"
        Me.selectAllToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.selectAllToolStripMenuItem.Text = "Select &All"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectsToolStripMenuItem, Me.GroupsToolStripMenuItem, Me.GroupProjectsToolStripMenuItem, Me.RolesToolStripMenuItem, Me.UsersToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'ProjectsToolStripMenuItem
        '
        Me.ProjectsToolStripMenuItem.Image = CType(resources.GetObject("ProjectsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ProjectsToolStripMenuItem.Name = "ProjectsToolStripMenuItem"
        Me.ProjectsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ProjectsToolStripMenuItem.Text = "&Projects"
        '
        'GroupsToolStripMenuItem
        '
        Me.GroupsToolStripMenuItem.Image = CType(resources.GetObject("GroupsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GroupsToolStripMenuItem.Name = "GroupsToolStripMenuItem"
        Me.GroupsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.GroupsToolStripMenuItem.Text = "&Groups"
        '
        'GroupProjectsToolStripMenuItem
        '
        Me.GroupProjectsToolStripMenuItem.Image = CType(resources.GetObject("GroupProjectsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GroupProjectsToolStripMenuItem.Name = "GroupProjectsToolStripMenuItem"
        Me.GroupProjectsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.GroupProjectsToolStripMenuItem.Text = "Group Project&s"
        '
        'RolesToolStripMenuItem
        '
        Me.RolesToolStripMenuItem.Image = CType(resources.GetObject("RolesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RolesToolStripMenuItem.Name = "RolesToolStripMenuItem"
        Me.RolesToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.RolesToolStripMenuItem.Text = "&Roles"
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.Image = CType(resources.GetObject("UsersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.UsersToolStripMenuItem.Text = "&Users"
        '
        'ActionToolStripMenuItem
        '
        Me.ActionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.UpdateToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.ActionToolStripMenuItem.Name = "ActionToolStripMenuItem"
        Me.ActionToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.ActionToolStripMenuItem.Text = "&Action"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Image = CType(resources.GetObject("AddToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.AddToolStripMenuItem.Text = "&Add"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Image = CType(resources.GetObject("UpdateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.UpdateToolStripMenuItem.Text = "&Update"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = CType(resources.GetObject("DeleteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.DeleteToolStripMenuItem.Text = "&Delete"
        '
        'helpToolStripMenuItem
        '
        Me.helpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.aboutToolStripMenuItem})
        Me.helpToolStripMenuItem.Name = "helpToolStripMenuItem"
        Me.helpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.helpToolStripMenuItem.Text = "&Help"
        '
        'aboutToolStripMenuItem
        '
        Me.aboutToolStripMenuItem.Name = "aboutToolStripMenuItem"
        Me.aboutToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.aboutToolStripMenuItem.Text = "&About..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.newToolStripButton, Me.toolStripSeparator1, Me.cutToolStripButton, Me.copyToolStripButton, Me.pasteToolStripButton, Me.toolStripSeparator2, Me.UndoToolStripButton, Me.ToolStripSeparator5, Me.AddToolStripButton, Me.UpdateToolStripButton, Me.DeleteToolStripButton, Me.FindToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(752, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'newToolStripButton
        '
        Me.newToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.newToolStripButton.Image = CType(resources.GetObject("newToolStripButton.Image"), System.Drawing.Image)
        Me.newToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.newToolStripButton.Name = "newToolStripButton"
        Me.newToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.newToolStripButton.Text = "&New"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'cutToolStripButton
        '
        Me.cutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cutToolStripButton.Image = CType(resources.GetObject("cutToolStripButton.Image"), System.Drawing.Image)
        Me.cutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cutToolStripButton.Name = "cutToolStripButton"
        Me.cutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.cutToolStripButton.Text = "C&ut"
        '
        'copyToolStripButton
        '
        Me.copyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.copyToolStripButton.Image = CType(resources.GetObject("copyToolStripButton.Image"), System.Drawing.Image)
        Me.copyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.copyToolStripButton.Name = "copyToolStripButton"
        Me.copyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.copyToolStripButton.Text = "&Copy"
        '
        'pasteToolStripButton
        '
        Me.pasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.pasteToolStripButton.Image = CType(resources.GetObject("pasteToolStripButton.Image"), System.Drawing.Image)
        Me.pasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.pasteToolStripButton.Name = "pasteToolStripButton"
        Me.pasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.pasteToolStripButton.Text = "&Paste"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'UndoToolStripButton
        '
        Me.UndoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UndoToolStripButton.Image = CType(resources.GetObject("UndoToolStripButton.Image"), System.Drawing.Image)
        Me.UndoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UndoToolStripButton.Name = "UndoToolStripButton"
        Me.UndoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.UndoToolStripButton.Text = "ToolStripButton1"
        Me.UndoToolStripButton.ToolTipText = "Undo"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'AddToolStripButton
        '
        Me.AddToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddToolStripButton.Image = CType(resources.GetObject("AddToolStripButton.Image"), System.Drawing.Image)
        Me.AddToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddToolStripButton.Name = "AddToolStripButton"
        Me.AddToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.AddToolStripButton.Text = "ToolStripButton1"
        Me.AddToolStripButton.ToolTipText = "Add"
        '
        'UpdateToolStripButton
        '
        Me.UpdateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UpdateToolStripButton.Image = CType(resources.GetObject("UpdateToolStripButton.Image"), System.Drawing.Image)
        Me.UpdateToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UpdateToolStripButton.Name = "UpdateToolStripButton"
        Me.UpdateToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.UpdateToolStripButton.Text = "ToolStripButton1"
        Me.UpdateToolStripButton.ToolTipText = "Update"
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteToolStripButton.Image = CType(resources.GetObject("DeleteToolStripButton.Image"), System.Drawing.Image)
        Me.DeleteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteToolStripButton.Text = "ToolStripButton1"
        Me.DeleteToolStripButton.ToolTipText = "Delete"
        '
        'FindToolStripButton
        '
        Me.FindToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FindToolStripButton.Image = My.Resources.Resources.FindHS
        Me.FindToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FindToolStripButton.Name = "FindToolStripButton"
        Me.FindToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FindToolStripButton.Text = "ToolStripButton1"
        Me.FindToolStripButton.ToolTipText = "Find"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatus, Me.ToolStripDate})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 461)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(752, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatus
        '
        Me.ToolStripStatus.Name = "ToolStripStatus"
        Me.ToolStripStatus.Size = New System.Drawing.Size(708, 17)
        Me.ToolStripStatus.Spring = True
        Me.ToolStripStatus.Text = "Ready"
        Me.ToolStripStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripDate
        '
        Me.ToolStripDate.Name = "ToolStripDate"
        Me.ToolStripDate.Size = New System.Drawing.Size(29, 17)
        Me.ToolStripDate.Text = "date"
        '
        'imlNavigation
        '
        Me.imlNavigation.ImageStream = CType(resources.GetObject("imlNavigation.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlNavigation.TransparentColor = System.Drawing.Color.Transparent
        Me.imlNavigation.Images.SetKeyName(0, "Selection Bar Selected.bmp")
        Me.imlNavigation.Images.SetKeyName(1, "Selection Bar Unselected.bmp")
        Me.imlNavigation.Images.SetKeyName(2, "Selection Bar Highlighted.bmp")
        '
        'pnlBackground
        '
        Me.pnlBackground.BackColor = System.Drawing.Color.White
        Me.pnlBackground.Controls.Add(Me.SplitContainer1)
        Me.pnlBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBackground.Location = New System.Drawing.Point(0, 49)
        Me.pnlBackground.Name = "pnlBackground"
        Me.pnlBackground.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBackground.Size = New System.Drawing.Size(752, 412)
        Me.pnlBackground.TabIndex = 3
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlNavigationBackground)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlScreens)
        Me.SplitContainer1.Size = New System.Drawing.Size(746, 406)
        Me.SplitContainer1.SplitterDistance = 167
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.Text = "SplitContainer1"
        '
        'pnlNavigationBackground
        '
        Me.pnlNavigationBackground.Controls.Add(Me.pnlGrabbar)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlNavProjects)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlNavGroups)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlNavUsers)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlSeparator)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlNavigationCurrentViewOptions)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlNavigationCurrentView)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlNavigationCurrentScreen)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlNavigationTitle)
        Me.pnlNavigationBackground.Controls.Add(Me.pnlCurrentScreen)
        Me.pnlNavigationBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNavigationBackground.Location = New System.Drawing.Point(0, 0)
        Me.pnlNavigationBackground.Name = "pnlNavigationBackground"
        Me.pnlNavigationBackground.Size = New System.Drawing.Size(165, 404)
        Me.pnlNavigationBackground.TabIndex = 0
        '
        'pnlGrabbar
        '
        Me.pnlGrabbar.BackgroundImage = CType(resources.GetObject("pnlGrabbar.BackgroundImage"), System.Drawing.Image)
        Me.pnlGrabbar.Controls.Add(Me.imgGrabbarHandle)
        Me.pnlGrabbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlGrabbar.Location = New System.Drawing.Point(0, 301)
        Me.pnlGrabbar.Name = "pnlGrabbar"
        Me.pnlGrabbar.Size = New System.Drawing.Size(165, 7)
        Me.pnlGrabbar.TabIndex = 11
        '
        'imgGrabbarHandle
        '
        Me.imgGrabbarHandle.Image = CType(resources.GetObject("imgGrabbarHandle.Image"), System.Drawing.Image)
        Me.imgGrabbarHandle.Location = New System.Drawing.Point(64, 0)
        Me.imgGrabbarHandle.Name = "imgGrabbarHandle"
        Me.imgGrabbarHandle.Size = New System.Drawing.Size(37, 7)
        Me.imgGrabbarHandle.TabIndex = 0
        Me.imgGrabbarHandle.TabStop = False
        '
        'pnlNavProjects
        '
        Me.pnlNavProjects.BackgroundImage = CType(resources.GetObject("pnlNavProjects.BackgroundImage"), System.Drawing.Image)
        Me.pnlNavProjects.Controls.Add(Me.lblProjects)
        Me.pnlNavProjects.Controls.Add(Me.imgProjects)
        Me.pnlNavProjects.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavProjects.Location = New System.Drawing.Point(0, 308)
        Me.pnlNavProjects.Name = "pnlNavProjects"
        Me.pnlNavProjects.Size = New System.Drawing.Size(165, 32)
        Me.pnlNavProjects.TabIndex = 10
        '
        'lblProjects
        '
        Me.lblProjects.AutoSize = True
        Me.lblProjects.BackColor = System.Drawing.Color.Transparent
        Me.lblProjects.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProjects.Location = New System.Drawing.Point(36, 9)
        Me.lblProjects.Name = "lblProjects"
        Me.lblProjects.Size = New System.Drawing.Size(46, 13)
        Me.lblProjects.TabIndex = 1
        Me.lblProjects.Text = "Projects"
        Me.lblProjects.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgProjects
        '
        Me.imgProjects.BackColor = System.Drawing.Color.Transparent
        Me.imgProjects.Image = CType(resources.GetObject("imgProjects.Image"), System.Drawing.Image)
        Me.imgProjects.Location = New System.Drawing.Point(16, 8)
        Me.imgProjects.Name = "imgProjects"
        Me.imgProjects.Size = New System.Drawing.Size(16, 16)
        Me.imgProjects.TabIndex = 0
        Me.imgProjects.TabStop = False
        '
        'pnlNavGroups
        '
        Me.pnlNavGroups.BackgroundImage = CType(resources.GetObject("pnlNavGroups.BackgroundImage"), System.Drawing.Image)
        Me.pnlNavGroups.Controls.Add(Me.lblGroups)
        Me.pnlNavGroups.Controls.Add(Me.imgGroups)
        Me.pnlNavGroups.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavGroups.Location = New System.Drawing.Point(0, 340)
        Me.pnlNavGroups.Name = "pnlNavGroups"
        Me.pnlNavGroups.Size = New System.Drawing.Size(165, 32)
        Me.pnlNavGroups.TabIndex = 9
        '
        'lblGroups
        '
        Me.lblGroups.AutoSize = True
        Me.lblGroups.BackColor = System.Drawing.Color.Transparent
        Me.lblGroups.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGroups.Location = New System.Drawing.Point(36, 9)
        Me.lblGroups.Name = "lblGroups"
        Me.lblGroups.Size = New System.Drawing.Size(41, 13)
        Me.lblGroups.TabIndex = 1
        Me.lblGroups.Text = "Groups"
        Me.lblGroups.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgGroups
        '
        Me.imgGroups.BackColor = System.Drawing.Color.Transparent
        Me.imgGroups.Image = CType(resources.GetObject("imgGroups.Image"), System.Drawing.Image)
        Me.imgGroups.Location = New System.Drawing.Point(16, 8)
        Me.imgGroups.Name = "imgGroups"
        Me.imgGroups.Size = New System.Drawing.Size(16, 16)
        Me.imgGroups.TabIndex = 0
        Me.imgGroups.TabStop = False
        '
        'pnlNavUsers
        '
        Me.pnlNavUsers.BackgroundImage = CType(resources.GetObject("pnlNavUsers.BackgroundImage"), System.Drawing.Image)
        Me.pnlNavUsers.Controls.Add(Me.lblUsers)
        Me.pnlNavUsers.Controls.Add(Me.imgUsers)
        Me.pnlNavUsers.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavUsers.Location = New System.Drawing.Point(0, 372)
        Me.pnlNavUsers.Name = "pnlNavUsers"
        Me.pnlNavUsers.Size = New System.Drawing.Size(165, 32)
        Me.pnlNavUsers.TabIndex = 6
        '
        'lblUsers
        '
        Me.lblUsers.AutoSize = True
        Me.lblUsers.BackColor = System.Drawing.Color.Transparent
        Me.lblUsers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsers.Location = New System.Drawing.Point(36, 9)
        Me.lblUsers.Name = "lblUsers"
        Me.lblUsers.Size = New System.Drawing.Size(34, 13)
        Me.lblUsers.TabIndex = 1
        Me.lblUsers.Text = "Users"
        Me.lblUsers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgUsers
        '
        Me.imgUsers.BackColor = System.Drawing.Color.Transparent
        Me.imgUsers.Image = CType(resources.GetObject("imgUsers.Image"), System.Drawing.Image)
        Me.imgUsers.Location = New System.Drawing.Point(16, 8)
        Me.imgUsers.Name = "imgUsers"
        Me.imgUsers.Size = New System.Drawing.Size(16, 16)
        Me.imgUsers.TabIndex = 0
        Me.imgUsers.TabStop = False
        '
        'pnlSeparator
        '
        Me.pnlSeparator.BackColor = System.Drawing.SystemColors.Control
        Me.pnlSeparator.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSeparator.Location = New System.Drawing.Point(0, 191)
        Me.pnlSeparator.Name = "pnlSeparator"
        Me.pnlSeparator.Size = New System.Drawing.Size(165, 2)
        Me.pnlSeparator.TabIndex = 5
        '
        'pnlNavigationCurrentViewOptions
        '
        Me.pnlNavigationCurrentViewOptions.Controls.Add(Me.optOption4)
        Me.pnlNavigationCurrentViewOptions.Controls.Add(Me.optOption3)
        Me.pnlNavigationCurrentViewOptions.Controls.Add(Me.optOption2)
        Me.pnlNavigationCurrentViewOptions.Controls.Add(Me.optOption1)
        Me.pnlNavigationCurrentViewOptions.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNavigationCurrentViewOptions.Location = New System.Drawing.Point(0, 86)
        Me.pnlNavigationCurrentViewOptions.Name = "pnlNavigationCurrentViewOptions"
        Me.pnlNavigationCurrentViewOptions.Size = New System.Drawing.Size(165, 105)
        Me.pnlNavigationCurrentViewOptions.TabIndex = 4
        '
        'optOption4
        '
        Me.optOption4.AutoSize = True
        Me.optOption4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optOption4.Location = New System.Drawing.Point(16, 80)
        Me.optOption4.Name = "optOption4"
        Me.optOption4.Size = New System.Drawing.Size(47, 17)
        Me.optOption4.TabIndex = 3
        Me.optOption4.Text = "Date"
        '
        'optOption3
        '
        Me.optOption3.AutoSize = True
        Me.optOption3.Checked = True
        Me.optOption3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optOption3.Location = New System.Drawing.Point(16, 56)
        Me.optOption3.Name = "optOption3"
        Me.optOption3.Size = New System.Drawing.Size(113, 17)
        Me.optOption3.TabIndex = 2
        Me.optOption3.TabStop = True
        Me.optOption3.Text = "Sequence Number"
        '
        'optOption2
        '
        Me.optOption2.AutoSize = True
        Me.optOption2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optOption2.Location = New System.Drawing.Point(16, 31)
        Me.optOption2.Name = "optOption2"
        Me.optOption2.Size = New System.Drawing.Size(77, 17)
        Me.optOption2.TabIndex = 1
        Me.optOption2.Text = "Description"
        '
        'optOption1
        '
        Me.optOption1.AutoSize = True
        Me.optOption1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optOption1.Location = New System.Drawing.Point(16, 8)
        Me.optOption1.Name = "optOption1"
        Me.optOption1.Size = New System.Drawing.Size(52, 17)
        Me.optOption1.TabIndex = 0
        Me.optOption1.Text = "Name"
        '
        'pnlNavigationCurrentView
        '
        Me.pnlNavigationCurrentView.BackgroundImage = CType(resources.GetObject("pnlNavigationCurrentView.BackgroundImage"), System.Drawing.Image)
        Me.pnlNavigationCurrentView.Controls.Add(Me.lblCurrentView)
        Me.pnlNavigationCurrentView.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNavigationCurrentView.Location = New System.Drawing.Point(0, 67)
        Me.pnlNavigationCurrentView.Name = "pnlNavigationCurrentView"
        Me.pnlNavigationCurrentView.Size = New System.Drawing.Size(165, 19)
        Me.pnlNavigationCurrentView.TabIndex = 3
        '
        'lblCurrentView
        '
        Me.lblCurrentView.AutoSize = True
        Me.lblCurrentView.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentView.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentView.Location = New System.Drawing.Point(4, 3)
        Me.lblCurrentView.Name = "lblCurrentView"
        Me.lblCurrentView.Size = New System.Drawing.Size(69, 13)
        Me.lblCurrentView.TabIndex = 0
        Me.lblCurrentView.Text = "Current View"
        Me.lblCurrentView.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlNavigationCurrentScreen
        '
        Me.pnlNavigationCurrentScreen.Controls.Add(Me.lblScreen)
        Me.pnlNavigationCurrentScreen.Controls.Add(Me.imgScreen)
        Me.pnlNavigationCurrentScreen.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNavigationCurrentScreen.Location = New System.Drawing.Point(0, 41)
        Me.pnlNavigationCurrentScreen.Name = "pnlNavigationCurrentScreen"
        Me.pnlNavigationCurrentScreen.Size = New System.Drawing.Size(165, 26)
        Me.pnlNavigationCurrentScreen.TabIndex = 2
        '
        'lblScreen
        '
        Me.lblScreen.AutoSize = True
        Me.lblScreen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreen.Location = New System.Drawing.Point(40, 6)
        Me.lblScreen.Name = "lblScreen"
        Me.lblScreen.Size = New System.Drawing.Size(46, 13)
        Me.lblScreen.TabIndex = 1
        Me.lblScreen.Text = "Projects"
        Me.lblScreen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgScreen
        '
        Me.imgScreen.BackColor = System.Drawing.Color.Transparent
        Me.imgScreen.Image = CType(resources.GetObject("imgScreen.Image"), System.Drawing.Image)
        Me.imgScreen.Location = New System.Drawing.Point(16, 5)
        Me.imgScreen.Name = "imgScreen"
        Me.imgScreen.Size = New System.Drawing.Size(16, 16)
        Me.imgScreen.TabIndex = 0
        Me.imgScreen.TabStop = False
        '
        'pnlNavigationTitle
        '
        Me.pnlNavigationTitle.BackgroundImage = CType(resources.GetObject("pnlNavigationTitle.BackgroundImage"), System.Drawing.Image)
        Me.pnlNavigationTitle.Controls.Add(Me.lblAllScreens)
        Me.pnlNavigationTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNavigationTitle.Location = New System.Drawing.Point(0, 22)
        Me.pnlNavigationTitle.Name = "pnlNavigationTitle"
        Me.pnlNavigationTitle.Size = New System.Drawing.Size(165, 19)
        Me.pnlNavigationTitle.TabIndex = 1
        '
        'lblAllScreens
        '
        Me.lblAllScreens.AutoSize = True
        Me.lblAllScreens.BackColor = System.Drawing.Color.Transparent
        Me.lblAllScreens.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllScreens.Location = New System.Drawing.Point(4, 2)
        Me.lblAllScreens.Name = "lblAllScreens"
        Me.lblAllScreens.Size = New System.Drawing.Size(60, 13)
        Me.lblAllScreens.TabIndex = 0
        Me.lblAllScreens.Text = "All Projects"
        Me.lblAllScreens.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCurrentScreen
        '
        Me.pnlCurrentScreen.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlCurrentScreen.Controls.Add(Me.lblCurrentScreen)
        Me.pnlCurrentScreen.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCurrentScreen.Location = New System.Drawing.Point(0, 0)
        Me.pnlCurrentScreen.Name = "pnlCurrentScreen"
        Me.pnlCurrentScreen.Size = New System.Drawing.Size(165, 22)
        Me.pnlCurrentScreen.TabIndex = 0
        '
        'lblCurrentScreen
        '
        Me.lblCurrentScreen.AutoSize = True
        Me.lblCurrentScreen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCurrentScreen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentScreen.ForeColor = System.Drawing.Color.White
        Me.lblCurrentScreen.Location = New System.Drawing.Point(0, 0)
        Me.lblCurrentScreen.Name = "lblCurrentScreen"
        Me.lblCurrentScreen.Size = New System.Drawing.Size(72, 19)
        Me.lblCurrentScreen.TabIndex = 0
        Me.lblCurrentScreen.Text = "Projects"
        Me.lblCurrentScreen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlScreens
        '
        Me.pnlScreens.Controls.Add(Me.pnlUsers)
        Me.pnlScreens.Controls.Add(Me.pnlRoles)
        Me.pnlScreens.Controls.Add(Me.pnlGroups)
        Me.pnlScreens.Controls.Add(Me.pnlProjects)
        Me.pnlScreens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlScreens.Location = New System.Drawing.Point(0, 0)
        Me.pnlScreens.Name = "pnlScreens"
        Me.pnlScreens.Size = New System.Drawing.Size(573, 404)
        Me.pnlScreens.TabIndex = 0
        '
        'pnlUsers
        '
        Me.pnlUsers.Controls.Add(Me.GroupBox5)
        Me.pnlUsers.Controls.Add(Me.lvwUsers)
        Me.pnlUsers.Controls.Add(Me.pnlUsersTitle)
        Me.pnlUsers.Location = New System.Drawing.Point(5000, 5000)
        Me.pnlUsers.Name = "pnlUsers"
        Me.pnlUsers.Size = New System.Drawing.Size(573, 404)
        Me.pnlUsers.TabIndex = 4
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtUserUpdateDate)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.cboUserRole)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.cboUserManager)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.cboUserGroup)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.txtPhone)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.txtEmail)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.txtLastName)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.txtFirstName)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.txtPassword)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.txtLogin)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.optStatusSuspended)
        Me.GroupBox5.Controls.Add(Me.optStatusActive)
        Me.GroupBox5.Controls.Add(Me.txtUserID)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Location = New System.Drawing.Point(2, 223)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(570, 179)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "User Details"
        '
        'txtUserUpdateDate
        '
        Me.txtUserUpdateDate.Location = New System.Drawing.Point(322, 148)
        Me.txtUserUpdateDate.Name = "txtUserUpdateDate"
        Me.txtUserUpdateDate.ReadOnly = True
        Me.txtUserUpdateDate.Size = New System.Drawing.Size(134, 20)
        Me.txtUserUpdateDate.TabIndex = 23
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(248, 151)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(68, 13)
        Me.Label33.TabIndex = 22
        Me.Label33.Text = "Update Date"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboUserRole
        '
        Me.cboUserRole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserRole.FormattingEnabled = True
        Me.cboUserRole.Location = New System.Drawing.Point(83, 148)
        Me.cboUserRole.Name = "cboUserRole"
        Me.cboUserRole.Size = New System.Drawing.Size(165, 21)
        Me.cboUserRole.TabIndex = 21
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(48, 151)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 13)
        Me.Label32.TabIndex = 20
        Me.Label32.Text = "Role"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboUserManager
        '
        Me.cboUserManager.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserManager.FormattingEnabled = True
        Me.cboUserManager.Location = New System.Drawing.Point(322, 122)
        Me.cboUserManager.Name = "cboUserManager"
        Me.cboUserManager.Size = New System.Drawing.Size(165, 21)
        Me.cboUserManager.TabIndex = 19
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(267, 125)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(49, 13)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "Manager"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboUserGroup
        '
        Me.cboUserGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserGroup.FormattingEnabled = True
        Me.cboUserGroup.Location = New System.Drawing.Point(82, 122)
        Me.cboUserGroup.Name = "cboUserGroup"
        Me.cboUserGroup.Size = New System.Drawing.Size(165, 21)
        Me.cboUserGroup.TabIndex = 17
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(40, 125)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 13)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "Group"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(322, 96)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(100, 20)
        Me.txtPhone.TabIndex = 15
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(279, 99)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Phone"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(82, 96)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(165, 20)
        Me.txtEmail.TabIndex = 13
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(43, 99)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 13)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "Email"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(322, 70)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(100, 20)
        Me.txtLastName.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(257, 73)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Last Name"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(82, 70)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(100, 20)
        Me.txtFirstName.TabIndex = 9
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 73)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 13)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "First Name"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(322, 44)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtPassword.TabIndex = 7
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(262, 47)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 13)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "Password"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLogin
        '
        Me.txtLogin.Location = New System.Drawing.Point(82, 44)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(100, 20)
        Me.txtLogin.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(44, 47)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Login"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'optStatusSuspended
        '
        Me.optStatusSuspended.AutoSize = True
        Me.optStatusSuspended.Location = New System.Drawing.Point(448, 20)
        Me.optStatusSuspended.Name = "optStatusSuspended"
        Me.optStatusSuspended.Size = New System.Drawing.Size(79, 17)
        Me.optStatusSuspended.TabIndex = 3
        Me.optStatusSuspended.Text = "Suspended"
        '
        'optStatusActive
        '
        Me.optStatusActive.AutoSize = True
        Me.optStatusActive.Checked = True
        Me.optStatusActive.Location = New System.Drawing.Point(392, 20)
        Me.optStatusActive.Name = "optStatusActive"
        Me.optStatusActive.Size = New System.Drawing.Size(55, 17)
        Me.optStatusActive.TabIndex = 2
        Me.optStatusActive.TabStop = True
        Me.optStatusActive.Text = "Active"
        '
        'txtUserID
        '
        Me.txtUserID.Location = New System.Drawing.Point(82, 18)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ReadOnly = True
        Me.txtUserID.Size = New System.Drawing.Size(246, 20)
        Me.txtUserID.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(61, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(18, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "ID"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lvwUsers
        '
        Me.lvwUsers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwUsers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvwUsers.FullRowSelect = True
        Me.lvwUsers.Location = New System.Drawing.Point(2, 28)
        Me.lvwUsers.Name = "lvwUsers"
        Me.lvwUsers.Size = New System.Drawing.Size(570, 190)
        Me.lvwUsers.TabIndex = 1
        Me.lvwUsers.UseCompatibleStateImageBehavior = False
        Me.lvwUsers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Login"
        Me.ColumnHeader12.Width = 75
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Name"
        Me.ColumnHeader13.Width = 150
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Email"
        Me.ColumnHeader14.Width = 125
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Phone"
        Me.ColumnHeader15.Width = 100
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Status"
        Me.ColumnHeader16.Width = 100
        '
        'pnlUsersTitle
        '
        Me.pnlUsersTitle.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlUsersTitle.Controls.Add(Me.Label22)
        Me.pnlUsersTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlUsersTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlUsersTitle.Name = "pnlUsersTitle"
        Me.pnlUsersTitle.Size = New System.Drawing.Size(573, 22)
        Me.pnlUsersTitle.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 19)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Users"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlRoles
        '
        Me.pnlRoles.Controls.Add(Me.GroupBox4)
        Me.pnlRoles.Controls.Add(Me.lvwRoles)
        Me.pnlRoles.Controls.Add(Me.pnlRolesTitle)
        Me.pnlRoles.Location = New System.Drawing.Point(5000, 5000)
        Me.pnlRoles.Name = "pnlRoles"
        Me.pnlRoles.Size = New System.Drawing.Size(576, 427)
        Me.pnlRoles.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.txtRoleUpdateDate)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.txtRanking)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.txtRoleDescription)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.txtRoleName)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.txtRoleID)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Location = New System.Drawing.Point(2, 273)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(573, 152)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Role Details"
        '
        'txtRoleUpdateDate
        '
        Me.txtRoleUpdateDate.Location = New System.Drawing.Point(82, 122)
        Me.txtRoleUpdateDate.Name = "txtRoleUpdateDate"
        Me.txtRoleUpdateDate.ReadOnly = True
        Me.txtRoleUpdateDate.Size = New System.Drawing.Size(134, 20)
        Me.txtRoleUpdateDate.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 125)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Update Date"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRanking
        '
        Me.txtRanking.Location = New System.Drawing.Point(82, 96)
        Me.txtRanking.Name = "txtRanking"
        Me.txtRanking.Size = New System.Drawing.Size(32, 20)
        Me.txtRanking.TabIndex = 7
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(30, 99)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Ranking"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRoleDescription
        '
        Me.txtRoleDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoleDescription.Location = New System.Drawing.Point(82, 70)
        Me.txtRoleDescription.Name = "txtRoleDescription"
        Me.txtRoleDescription.Size = New System.Drawing.Size(483, 20)
        Me.txtRoleDescription.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Description"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRoleName
        '
        Me.txtRoleName.Location = New System.Drawing.Point(82, 44)
        Me.txtRoleName.Name = "txtRoleName"
        Me.txtRoleName.Size = New System.Drawing.Size(176, 20)
        Me.txtRoleName.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(42, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRoleID
        '
        Me.txtRoleID.Location = New System.Drawing.Point(82, 18)
        Me.txtRoleID.Name = "txtRoleID"
        Me.txtRoleID.ReadOnly = True
        Me.txtRoleID.Size = New System.Drawing.Size(246, 20)
        Me.txtRoleID.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(61, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "ID"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lvwRoles
        '
        Me.lvwRoles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwRoles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11})
        Me.lvwRoles.FullRowSelect = True
        Me.lvwRoles.Location = New System.Drawing.Point(2, 28)
        Me.lvwRoles.Name = "lvwRoles"
        Me.lvwRoles.Size = New System.Drawing.Size(573, 240)
        Me.lvwRoles.TabIndex = 1
        Me.lvwRoles.UseCompatibleStateImageBehavior = False
        Me.lvwRoles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Name"
        Me.ColumnHeader8.Width = 150
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Description"
        Me.ColumnHeader9.Width = 200
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Ranking"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Last Update Date"
        Me.ColumnHeader11.Width = 125
        '
        'pnlRolesTitle
        '
        Me.pnlRolesTitle.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlRolesTitle.Controls.Add(Me.Label16)
        Me.pnlRolesTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRolesTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlRolesTitle.Name = "pnlRolesTitle"
        Me.pnlRolesTitle.Size = New System.Drawing.Size(576, 22)
        Me.pnlRolesTitle.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 19)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Roles"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlGroups
        '
        Me.pnlGroups.Controls.Add(Me.GroupBox2)
        Me.pnlGroups.Controls.Add(Me.lvwGroups)
        Me.pnlGroups.Controls.Add(Me.pnlGroupsTitle)
        Me.pnlGroups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGroups.Location = New System.Drawing.Point(0, 0)
        Me.pnlGroups.Name = "pnlGroups"
        Me.pnlGroups.Size = New System.Drawing.Size(573, 404)
        Me.pnlGroups.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtGroupUpdateDate)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtGroupDescription)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtGroupName)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtGroupID)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 234)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(570, 168)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Order Details"
        '
        'txtGroupUpdateDate
        '
        Me.txtGroupUpdateDate.Location = New System.Drawing.Point(84, 127)
        Me.txtGroupUpdateDate.Name = "txtGroupUpdateDate"
        Me.txtGroupUpdateDate.ReadOnly = True
        Me.txtGroupUpdateDate.Size = New System.Drawing.Size(134, 20)
        Me.txtGroupUpdateDate.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 130)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Update Date"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGroupDescription
        '
        Me.txtGroupDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGroupDescription.Location = New System.Drawing.Point(84, 80)
        Me.txtGroupDescription.Multiline = True
        Me.txtGroupDescription.Name = "txtGroupDescription"
        Me.txtGroupDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGroupDescription.Size = New System.Drawing.Size(435, 35)
        Me.txtGroupDescription.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Description"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGroupName
        '
        Me.txtGroupName.Location = New System.Drawing.Point(84, 48)
        Me.txtGroupName.Name = "txtGroupName"
        Me.txtGroupName.Size = New System.Drawing.Size(176, 20)
        Me.txtGroupName.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(44, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Name"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGroupID
        '
        Me.txtGroupID.Location = New System.Drawing.Point(84, 22)
        Me.txtGroupID.Name = "txtGroupID"
        Me.txtGroupID.ReadOnly = True
        Me.txtGroupID.Size = New System.Drawing.Size(246, 20)
        Me.txtGroupID.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(32, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Order ID"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lvwGroups
        '
        Me.lvwGroups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwGroups.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader19})
        Me.lvwGroups.FullRowSelect = True
        Me.lvwGroups.Location = New System.Drawing.Point(2, 28)
        Me.lvwGroups.Name = "lvwGroups"
        Me.lvwGroups.Size = New System.Drawing.Size(570, 200)
        Me.lvwGroups.TabIndex = 1
        Me.lvwGroups.UseCompatibleStateImageBehavior = False
        Me.lvwGroups.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Name"
        Me.ColumnHeader5.Width = 150
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Description"
        Me.ColumnHeader6.Width = 200
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Last Update Date"
        Me.ColumnHeader19.Width = 128
        '
        'pnlGroupsTitle
        '
        Me.pnlGroupsTitle.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlGroupsTitle.Controls.Add(Me.Label7)
        Me.pnlGroupsTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlGroupsTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlGroupsTitle.Name = "pnlGroupsTitle"
        Me.pnlGroupsTitle.Size = New System.Drawing.Size(573, 22)
        Me.pnlGroupsTitle.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 19)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Groups"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlProjects
        '
        Me.pnlProjects.Controls.Add(Me.GroupBox1)
        Me.pnlProjects.Controls.Add(Me.lvwProjects)
        Me.pnlProjects.Controls.Add(Me.pnlProjectsTitle)
        Me.pnlProjects.Location = New System.Drawing.Point(0, 0)
        Me.pnlProjects.Name = "pnlProjects"
        Me.pnlProjects.Size = New System.Drawing.Size(573, 404)
        Me.pnlProjects.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtProjectUpdateDate)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtSequenceNumber)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtProjectDescription)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtProjectName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtProjectID)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 234)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(570, 168)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parts Details"
        '
        'txtProjectUpdateDate
        '
        Me.txtProjectUpdateDate.Location = New System.Drawing.Point(82, 141)
        Me.txtProjectUpdateDate.Name = "txtProjectUpdateDate"
        Me.txtProjectUpdateDate.ReadOnly = True
        Me.txtProjectUpdateDate.Size = New System.Drawing.Size(134, 20)
        Me.txtProjectUpdateDate.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Update Date"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSequenceNumber
        '
        Me.txtSequenceNumber.Location = New System.Drawing.Point(82, 112)
        Me.txtSequenceNumber.Name = "txtSequenceNumber"
        Me.txtSequenceNumber.Size = New System.Drawing.Size(32, 20)
        Me.txtSequenceNumber.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(42, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Seq #"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProjectDescription
        '
        Me.txtProjectDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProjectDescription.Location = New System.Drawing.Point(82, 73)
        Me.txtProjectDescription.Multiline = True
        Me.txtProjectDescription.Name = "txtProjectDescription"
        Me.txtProjectDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProjectDescription.Size = New System.Drawing.Size(480, 33)
        Me.txtProjectDescription.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Description"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProjectName
        '
        Me.txtProjectName.Location = New System.Drawing.Point(82, 44)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.Size = New System.Drawing.Size(176, 20)
        Me.txtProjectName.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Name"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProjectID
        '
        Me.txtProjectID.Location = New System.Drawing.Point(82, 15)
        Me.txtProjectID.Name = "txtProjectID"
        Me.txtProjectID.ReadOnly = True
        Me.txtProjectID.Size = New System.Drawing.Size(246, 20)
        Me.txtProjectID.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(61, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "ID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lvwProjects
        '
        Me.lvwProjects.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwProjects.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvwProjects.FullRowSelect = True
        Me.lvwProjects.Location = New System.Drawing.Point(2, 28)
        Me.lvwProjects.Name = "lvwProjects"
        Me.lvwProjects.Size = New System.Drawing.Size(570, 200)
        Me.lvwProjects.TabIndex = 1
        Me.lvwProjects.UseCompatibleStateImageBehavior = False
        Me.lvwProjects.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 200
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Seq #"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 50
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Last Update Date"
        Me.ColumnHeader4.Width = 125
        '
        'pnlProjectsTitle
        '
        Me.pnlProjectsTitle.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlProjectsTitle.Controls.Add(Me.Label1)
        Me.pnlProjectsTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlProjectsTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlProjectsTitle.Name = "pnlProjectsTitle"
        Me.pnlProjectsTitle.Size = New System.Drawing.Size(573, 22)
        Me.pnlProjectsTitle.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Projects"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 483)
        Me.Controls.Add(Me.pnlBackground)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Admin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Time Tracker Administration"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlBackground.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlNavigationBackground.ResumeLayout(False)
        Me.pnlGrabbar.ResumeLayout(False)
        CType(Me.imgGrabbarHandle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavProjects.ResumeLayout(False)
        Me.pnlNavProjects.PerformLayout()
        CType(Me.imgProjects, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavGroups.ResumeLayout(False)
        Me.pnlNavGroups.PerformLayout()
        CType(Me.imgGroups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavUsers.ResumeLayout(False)
        Me.pnlNavUsers.PerformLayout()
        CType(Me.imgUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavigationCurrentViewOptions.ResumeLayout(False)
        Me.pnlNavigationCurrentViewOptions.PerformLayout()
        Me.pnlNavigationCurrentView.ResumeLayout(False)
        Me.pnlNavigationCurrentView.PerformLayout()
        Me.pnlNavigationCurrentScreen.ResumeLayout(False)
        Me.pnlNavigationCurrentScreen.PerformLayout()
        CType(Me.imgScreen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavigationTitle.ResumeLayout(False)
        Me.pnlNavigationTitle.PerformLayout()
        Me.pnlCurrentScreen.ResumeLayout(False)
        Me.pnlCurrentScreen.PerformLayout()
        Me.pnlScreens.ResumeLayout(False)
        Me.pnlUsers.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.pnlUsersTitle.ResumeLayout(False)
        Me.pnlUsersTitle.PerformLayout()
        Me.pnlRoles.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.pnlRolesTitle.ResumeLayout(False)
        Me.pnlRolesTitle.PerformLayout()
        Me.pnlGroups.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlGroupsTitle.ResumeLayout(False)
        Me.pnlGroupsTitle.PerformLayout()
        Me.pnlProjects.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlProjectsTitle.ResumeLayout(False)
        Me.pnlProjectsTitle.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents fileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents newToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents exitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents editToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents undoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents copyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents selectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupProjectsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RolesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents helpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents aboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents newToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents copyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents pasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UndoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UpdateToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pnlBackground As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlNavigationBackground As System.Windows.Forms.Panel
    Friend WithEvents pnlNavigationCurrentViewOptions As System.Windows.Forms.Panel
    Friend WithEvents optOption4 As System.Windows.Forms.RadioButton
    Friend WithEvents optOption3 As System.Windows.Forms.RadioButton
    Friend WithEvents optOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents optOption1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlNavigationCurrentView As System.Windows.Forms.Panel
    Friend WithEvents lblCurrentView As System.Windows.Forms.Label
    Friend WithEvents pnlNavigationCurrentScreen As System.Windows.Forms.Panel
    Friend WithEvents lblScreen As System.Windows.Forms.Label
    Friend WithEvents imgScreen As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNavigationTitle As System.Windows.Forms.Panel
    Friend WithEvents lblAllScreens As System.Windows.Forms.Label
    Friend WithEvents pnlCurrentScreen As System.Windows.Forms.Panel
    Friend WithEvents lblCurrentScreen As System.Windows.Forms.Label

    Dim imgCurrentNavImage As Image

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
