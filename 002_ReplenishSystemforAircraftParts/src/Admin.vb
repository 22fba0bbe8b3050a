' Admin is the designer half of a Windows Forms window. It holds the controls: a menu, a toolbar,
' a status strip, and a split navigation area with screen labels, an image list and four radio
' options. It also holds the form's working state: a screen name that starts as "Parts", a WDABase
' object, two DataSets and three navigation image-state codes. The constructor calls
' InitializeComponent to build and assign the controls, and Dispose releases the component
' container when the form closes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Admin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not finalization, and components
        ' stays Nothing when the form owns no container components, so both checks are needed to
        ' avoid a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not disposing is True, so the base Form always releases its window
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a control hooks up any Handles
    ''' clauses for it, and assigning a new instance unhooks the old one. Each field is Nothing
    ''' until the constructor's InitializeComponent sets it.
    ''' </summary>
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
    Friend WithEvents helpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents aboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The toolbar repeats most menu commands as buttons, each as its own field, so a change to one
    ''' command may need both the menu item and the button updated.
    ''' </summary>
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
    Friend WithEvents ToolStripStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDate As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Navigation pictures come from this ImageList rather than from separate Image fields.
    ''' </summary>
    Friend WithEvents imlNavigation As System.Windows.Forms.ImageList
    Friend WithEvents pnlBackground As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlNavigationBackground As System.Windows.Forms.Panel
    Friend WithEvents pnlCurrentScreen As System.Windows.Forms.Panel
    Friend WithEvents lblCurrentScreen As System.Windows.Forms.Label
    Friend WithEvents pnlNavigationTitle As System.Windows.Forms.Panel
    Friend WithEvents lblAllScreens As System.Windows.Forms.Label
    Friend WithEvents pnlNavigationCurrentScreen As System.Windows.Forms.Panel
    Friend WithEvents imgScreen As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreen As System.Windows.Forms.Label
    Friend WithEvents pnlNavigationCurrentView As System.Windows.Forms.Panel
    Friend WithEvents lblCurrentView As System.Windows.Forms.Label
    Friend WithEvents pnlNavigationCurrentViewOptions As System.Windows.Forms.Panel
    ''' <summary>
    ''' WinForms radio buttons that share a container uncheck each other automatically, so at most
    ''' one of these four options is checked at a time.
    ''' </summary>
    Friend WithEvents optOption1 As System.Windows.Forms.RadioButton
    Friend WithEvents optOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents optOption3 As System.Windows.Forms.RadioButton
    Friend WithEvents optOption4 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlSeparator As System.Windows.Forms.Panel
    Friend WithEvents pnlNavUsers As System.Windows.Forms.Panel
    Friend WithEvents imgUsers As System.Windows.Forms.PictureBox
    Friend WithEvents lblUsers As System.Windows.Forms.Label
    Friend WithEvents pnlNavParts As System.Windows.Forms.Panel
    ''' <summary>
    ''' A ColumnHeader shows only after it is added to a ListView's Columns collection.
    ''' </summary>
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader

    'variables
    Private intIndex As Integer
    ''' <summary>
    ''' Integer fields start at 0 until code assigns them.
    ''' </summary>
    Private intRowsAffected As Integer
    ''' <summary>
    ''' Field initializers run before the rest of the constructor, so this value is already "Parts"
    ''' when InitializeComponent runs.
    ''' </summary>
    Private strActiveScreen As String = "Parts"
    Private strAppTitle As String
    ''' <summary>
    ''' These reference fields are Nothing until assigned, so code that uses them must run after
    ''' they are set.
    ''' </summary>
    Private objData As WDABase
    Private objGroupsDS As DataSet
    Private objUsersDS As DataSet
    ''' <summary>
    ''' Dim at class level declares a Private field, the same as the Private lines above.
    ''' </summary>
    Dim imgCurrentNavImage As Image
    ''' <summary>
    ''' These constants are fixed at compile time as the three distinct values 0, 1 and 2, one for
    ''' each navigation image state.
    ''' </summary>
    Const ImageSelected As Integer = 0
    Const ImageUnselected As Integer = 1
    Const ImageHighlighted As Integer = 2

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
