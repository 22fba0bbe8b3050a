Imports System.Reflection

''' <summary>
''' Test helper: what a user does on a screen, done through the controls' own events.
''' </summary>
Public Module UserActions
    ''' <summary>Raises a control's Click event, as a mouse click on it does.</summary>
    Public Sub ClickOn(ByVal objControl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(objControl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Raises a mouse event (MouseEnter, MouseLeave, MouseUp) on a control.</summary>
    Public Sub Raise(ByVal objControl As Control, ByVal strEvent As String)
        GetType(Control).GetMethod("On" & strEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(objControl, _
            New Object() {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
    End Sub

    Public Function Item(ByVal objList As ListView, ByVal strText As String) As ListViewItem
        Return objList.Items.Cast(Of ListViewItem)().SingleOrDefault(Function(i) i.Text = strText)
    End Function

    ''' <summary>Clicks the row with that text; the program shows no message.</summary>
    Public Sub Choose(ByVal objList As ListView, ByVal strText As String)
        objList.SelectedItems.Clear()
        Item(objList, strText).Selected = True
        Assert.Empty(DialogsShownBy(Sub() ClickOn(objList)))
    End Sub

    ''' <summary>Clicks a menu item or tool button; the program shows no message.</summary>
    Public Sub Run(ByVal objButton As ToolStripItem)
        Assert.Empty(DialogsShownBy(Sub() objButton.PerformClick()))
    End Sub
End Module
