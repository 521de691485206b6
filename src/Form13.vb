Public Class Form13

    Private Sub Troop_RosterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Troop_RosterBindingNavigatorSaveItem.Click
        ' Commit the grid's pending cell and row edits first, otherwise UpdateAll misses the last
        ' typed change.
        Me.Validate()
        Me.Troop_RosterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet1)

    End Sub

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so a reload replaces the rows instead of duplicating them.
        Me.Troop_RosterTableAdapter.Fill(Me.Database1DataSet1.Troop_Roster)

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.PrinterSettings.Copies = 1
        PrintForm1.Print()
    End Sub

End Class
