Public Class Form13

    Private Sub Troop_RosterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Troop_RosterBindingNavigatorSaveItem.Click
        ' Commit the grid's pending cell and row edits first, otherwise UpdateAll misses the last
        ' typed change.
        Me.Validate()
        Me.Troop_RosterDataGridView.EndEdit()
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

    Private Sub Troop_RosterBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Troop_RosterBindingSource.ListChanged
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded Then Return
        If CType(Me.Troop_RosterBindingSource(e.NewIndex), DataRowView).IsNew Then
            ' Under Mono, Add new leaves the grid's current cell where it was, or on none: move it to the new row.
            Me.Troop_RosterDataGridView.CurrentCell = Me.Troop_RosterDataGridView.Rows(e.NewIndex).Cells(0)
        ElseIf Me.Troop_RosterDataGridView.Rows.Count > Me.Troop_RosterBindingSource.Count Then
            ' Mono's DataView announces the new row again once it is committed, and the grid adds it twice.
            Me.Troop_RosterDataGridView.Rows.RemoveAt(Me.Troop_RosterDataGridView.Rows.Count - 1)
        End If
    End Sub

    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        ' Mono's BindingNavigator ignores a typed position: move to it on Enter.
        If e.KeyCode = Keys.Enter Then Me.Troop_RosterBindingSource.Position = CInt(Val(Me.BindingNavigatorPositionItem.Text)) - 1
    End Sub

End Class
