' Each test works Form13 as a user would, through its grid, navigator and menu, on a shown window.
Public Class Form13Tests

    Private Shared ReadOnly Ann As String() = {"Ann Lee", "Eagle", "555-0101"}
    Private Shared ReadOnly Bob As String() = {"Bob Ray", "Hawk", "555-0102"}

    ''' <summary>
    ''' Show raises the form's Load; DoEvents then runs the pending messages so the grid and
    ''' navigator show the bound rows before a test reads them.
    ''' </summary>
    Private Shared Function Show() As Form13
        Dim form As New Form13()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Navigator items are found by their Name key; after the click DoEvents lets the resulting
    ''' moves and redraws finish.
    ''' </summary>
    Private Shared Sub Click(ByVal form As Form13, ByVal item As String)
        form.Troop_RosterBindingNavigator.Items(item).PerformClick()
        Application.DoEvents()
    End Sub

    ' Types into a cell and leaves it in edit, as a user who has not yet left the cell.
    Private Shared Sub Type(ByVal form As Form13, ByVal row As Integer, ByVal column As Integer, ByVal text As String)
        ' The text stays in the editing control and is not yet in the row; the save tests check
        ' that a pending edit like this still reaches the table.
        Dim grid As DataGridView = form.Troop_RosterDataGridView
        grid.CurrentCell = grid(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
    End Sub

    ''' <summary>
    ''' The new row becomes current after AddNew, and values fill columns 0, 1, 2 in order. Each
    ''' Type moves the current cell, which ends the edit of the cell before it, so only the last
    ''' value is left in edit.
    ''' </summary>
    Private Shared Sub Add(ByVal form As Form13, ByVal ParamArray values() As String)
        Click(form, "BindingNavigatorAddNewItem")
        Dim row As Integer = form.Troop_RosterDataGridView.CurrentCell.RowIndex
        For column As Integer = 0 To values.Length - 1
            Type(form, row, column, values(column))
        Next
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithTheTroopRosterWindow()
        Roster.Reset()
        ' Main runs on its own STA thread, as Windows Forms needs, so this thread stays free to
        ' poll for the window.
        Dim program As New Thread(Sub() GetType(Form13).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim shown As Form13 = Nothing
        ' This polls at most 300 times, 100 ms apart, so the window has about 30 seconds to
        ' appear.
        For tries As Integer = 1 To 300
            shown = Application.OpenForms.OfType(Of Form13)().FirstOrDefault()
            If shown IsNot Nothing AndAlso shown.Visible Then Exit For
            Thread.Sleep(100)
        Next
        Assert.NotNull(shown)
        Assert.True(shown.Visible)
        Assert.Equal("Troop Roster", shown.Text)
        ' The form belongs to the program's thread, so Close is sent there through Invoke. Closing
        ' the main window ends Main, which lets Join return.
        shown.Invoke(New MethodInvoker(AddressOf shown.Close))
        Assert.True(program.Join(30000))
    End Sub

    <Fact>
    Public Sub LoadShowsTheTableRowsOnceAndAgainAfterAReload()
        Roster.Reset(Ann, Bob)
        Using form As Form13 = Show()
            Dim grid As DataGridView = form.Troop_RosterDataGridView
            Assert.Equal(2, grid.Rows.Count)
            Assert.Equal("Bob Ray", grid(0, 1).Value)
            Assert.Equal("1", form.BindingNavigatorPositionItem.Text)
            Assert.Equal("of 2", form.BindingNavigatorCountItem.Text)
            ' A second Fill into the same table must leave 2 rows, not 4: the rows are replaced,
            ' not appended.
            form.Troop_RosterTableAdapter.Fill(form.Database1DataSet1.Troop_Roster)
            Assert.Equal(2, form.Troop_RosterBindingSource.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TheNavigatorMovesThroughTheRowsAndToATypedPosition()
        Roster.Reset(Ann, Bob, Ann)
        Using form As Form13 = Show()
            ' RowIndex is zero-based while the navigator's position is one-based.
            Dim current As Func(Of Integer) = Function() form.Troop_RosterDataGridView.CurrentCell.RowIndex
            Click(form, "BindingNavigatorMoveNextItem")
            Assert.Equal(1, current())
            Click(form, "BindingNavigatorMoveLastItem")
            Assert.Equal(2, current())
            Click(form, "BindingNavigatorMovePreviousItem")
            Assert.Equal(1, current())
            Click(form, "BindingNavigatorMoveFirstItem")
            Assert.Equal(0, current())
            form.BindingNavigatorPositionItem.Text = "3"
            ' OnKeyDown is protected, so reflection presses Enter in the position box. Position
            ' "3" means row index 2.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.BindingNavigatorPositionItem.TextBox, {New KeyEventArgs(Keys.Enter)})
            Assert.Equal(2, current())
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesAddedChangedAndDeletedRowsWithTheLastTypedCell()
        ' Two equal rows with a NULL: deleting one finds it and leaves the other.
        Dim noPhone As String() = {"Cal Dee", "Owl", Nothing}
        Roster.Reset(Ann, noPhone, noPhone)
        Using form As Form13 = Show()
            ' Row 1 is the first of the two Cal Dee rows.
            form.Troop_RosterDataGridView.CurrentCell = form.Troop_RosterDataGridView(0, 1)
            Click(form, "BindingNavigatorDeleteItem")
            Add(form, "Dan Fay", "Bear", "555-0104")
            ' Row 0, column 1 is Ann's patrol. The edit stays open when Save is clicked.
            Type(form, 0, 1, "Fox")
            ' The 3 rows are Ann, the remaining Cal Dee and Dan Fay.
            Assert.Equal(3, form.Troop_RosterDataGridView.Rows.Count)
            Click(form, "Troop_RosterBindingNavigatorSaveItem")
        End Using
        ' Rows() sorts its result, so the order the database stores rows in does not matter here.
        Assert.Equal({"Ann Lee|Fox|555-0101", "Cal Dee|Owl|-", "Dan Fay|Bear|555-0104"}, Roster.Rows())
    End Sub

    <Fact>
    Public Sub AddNewOnAnEmptyRosterSavesTheTypedRow()
        Roster.Reset()
        Using form As Form13 = Show()
            Add(form, "Dan Fay", "Bear", "555-0104")
            Click(form, "Troop_RosterBindingNavigatorSaveItem")
        End Using
        Assert.Equal({"Dan Fay|Bear|555-0104"}, Roster.Rows())
    End Sub

    <Fact>
    Public Sub ASaveWhoseDeleteFindsItsRowChangedWritesNothing()
        Roster.Reset(Ann, Bob)
        Using form As Form13 = Show()
            ' Bob's phone changes in the table after the form has loaded it, so the grid still
            ' holds 555-0102.
            Roster.Execute("UPDATE ""Troop Roster"" SET ""Phone Number"" = '555-0000' WHERE ""Name"" = 'Bob Ray'")
            Add(form, "Dan Fay", "Bear", "555-0104")
            Type(form, 0, 1, "Fox")
            form.Troop_RosterDataGridView.CurrentCell = form.Troop_RosterDataGridView(0, 1)
            Click(form, "BindingNavigatorDeleteItem")
            Assert.Throws(Of DBConcurrencyException)(Sub() Click(form, "Troop_RosterBindingNavigatorSaveItem"))
        End Using
        ' Only the outside change is in the table: the added Dan Fay row and the Fox edit were not
        ' written either.
        Assert.Equal({"Ann Lee|Eagle|555-0101", "Bob Ray|Hawk|555-0000"}, Roster.Rows())
    End Sub

    <Fact>
    Public Sub AValueOverFiftyCharactersIsRefusedAndNotSaved()
        Roster.Reset(Ann)
        Using form As Form13 = Show()
            ' The text is 51 characters, one more than the 50 the test expects to be refused.
            Type(form, 0, 0, New String("x"c, 51))
            Assert.Throws(Of ArgumentException)(Sub() Click(form, "Troop_RosterBindingNavigatorSaveItem"))
        End Using
        Assert.Equal({"Ann Lee|Eagle|555-0101"}, Roster.Rows())
    End Sub

    <Fact>
    Public Sub PrintMakesAOnePagePdfOfTheWindow()
        Roster.Reset(Ann, Bob)
        ' The test expects the default printer to write its PDFs into the PDF folder under HOME.
        ' Files that were already there are left out, so only a new file counts.
        Dim folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim before As String() = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), New String() {})
        Using form As Form13 = Show()
            form.PrintToolStripMenuItem.PerformClick()
        End Using
        Dim pdf As String = Nothing
        ' This polls for up to 60 seconds, until the file ends in %%EOF, the PDF end marker, so it
        ' is read only once fully written.
        For tries As Integer = 1 To 600
            pdf = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault(), Nothing)
            If pdf IsNot Nothing AndAlso File.ReadAllText(pdf).TrimEnd().EndsWith("%%EOF") Then Exit For
            Thread.Sleep(100)
        Next
        Assert.NotNull(pdf)
        ' The pattern matches page objects but not the /Pages tree node, so exactly one match
        ' means one page.
        Assert.Single(Text.RegularExpressions.Regex.Matches(File.ReadAllText(pdf), "/Type\s*/Page\b(?!s)"))
    End Sub

End Class
