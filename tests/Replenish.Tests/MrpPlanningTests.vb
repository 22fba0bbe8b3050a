''' <summary>
''' View > Parts > MRP - Item Master, opened from the Admin screen.
''' </summary>
Public Class MrpPlanningTests
    <Fact> Public Sub ItemMasterShowsThePartsAndOKReturnsToAdmin()
        ' Clearing Projects leaves exactly these three parts, so the count reads "of 3".
        Scalar("DELETE FROM Projects")
        For Each strPart As String In New String() {"Bolt", "Aileron", "Cable"}
            Scalar("INSERT INTO Projects VALUES (?, ?, 'PC', 'D', 1, NOW())", Guid.NewGuid, strPart)
        Next
        Dim objAdmin As Admin = DefaultInstance(Of Admin)()
        Assert.Empty(DialogsShownBy(Sub() objAdmin.Show()))
        Run(objAdmin.MRPItemMasterToolStripMenuItem)
        Dim objMRP As MRP_Planning = DefaultInstance(Of MRP_Planning)()
        Try
            Assert.True(objMRP.Visible)
            ' Aileron comes first though Bolt went in first, so the screen lists the parts sorted
            ' by name.
            Assert.Equal("Aileron", objMRP.txtPartName.Text)
            Assert.Equal("of 3", objMRP.BindingNavigatorCountItem.Text)
            objMRP.BindingNavigatorMoveLastItem.PerformClick()
            Assert.Equal("Cable", objMRP.txtPartName.Text)
            objMRP.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal("Bolt", objMRP.txtPartName.Text)
            objMRP.BindingNavigatorMoveFirstItem.PerformClick()
            objMRP.BindingNavigatorMoveNextItem.PerformClick()
            ' The position box counts from 1: first and then next lands on 2.
            Assert.Equal("2", objMRP.BindingNavigatorPositionItem.Text)

            objMRP.ButtonOK.PerformClick()
            Assert.False(objMRP.Visible)
            Assert.True(objAdmin.Visible)
        Finally
            ' Disposing both default instances, even after a failed check, lets later tests get
            ' fresh ones.
            objMRP.Dispose()
            objAdmin.Dispose()
        End Try
    End Sub
End Class
