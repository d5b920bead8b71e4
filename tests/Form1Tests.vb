'Each job through Form1 as the program opens it, against the PostgreSQL database of App.config.
Public Class Form1Tests

    'Runs one statement with its values as parameters and returns what it selects.
    Private Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using connection As New OdbcConnection(ConfigurationManager.ConnectionStrings("TestDbConnectionString").ConnectionString)
            Dim command As New OdbcCommand(sql, connection)
            For Each value As Object In values
                ' The parameter names stay empty because ODBC binds values to each ? in the order
                ' they were passed.
                command.Parameters.AddWithValue("", value)
            Next
            Dim result As New DataTable()
            ' Call is needed to invoke a method on a New expression. For DELETE or INSERT nothing
            ' is selected, so the result is an empty table.
            Call New OdbcDataAdapter(command).Fill(result)
            Return result
        End Using
    End Function

    'Leaves TESTTABLE1 holding the rows (r1 1, r1 2, r1 3) ... (rN 1, rN 2, rN 3).
    Private Shared Sub Seed(ByVal count As Integer)
        ' The database keeps assigning new IDs after this delete, so the tests read IDs back
        ' instead of expecting fixed numbers.
        Query("DELETE FROM TESTTABLE1")
        For i As Integer = 1 To count
            ' For example, i = 2 inserts "r2 1", "r2 2" and "r2 3".
            Query("INSERT INTO TESTTABLE1 (TABLE1FIELD1, TABLE1FIELD2, TABLE1FIELD3) VALUES (?, ?, ?)", "r" & i & " 1", "r" & i & " 2", "r" & i & " 3")
        Next
    End Sub

    Private Shared Function Rows() As DataTable
        ' The same ORDER BY as the adapter's select, so row n here matches grid row n.
        Return Query("SELECT ID, TABLE1FIELD1, TABLE1FIELD2, TABLE1FIELD3 FROM TESTTABLE1 ORDER BY ID")
    End Function

    Private Shared Function OpenForm() As WindowsApplication1.Form1
        Dim form As New WindowsApplication1.Form1()
        form.Show()
        ' Show raises the form's Load event, and DoEvents processes queued messages so the grid
        ' and navigator are up to date before the asserts.
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub LoadShowsTheTableRows()
        Seed(2)
        Using form As WindowsApplication1.Form1 = OpenForm()
            Dim grid As DataGridView = form.TESTTABLE1DataGridView
            ' Column 0 is ID; the second seeded row's ID is read from the database because its
            ' value is not known in advance.
            Assert.Equal(Rows().Rows(1)("ID"), grid(0, 1).Value)
            Assert.Equal("r2 3", grid(3, 1).Value)
            ' The navigator counts from 1, so row index 0 shows as "1" and two rows show as "of
            ' 2".
            Assert.Equal("1", form.BindingNavigatorPositionItem.Text)
            Assert.Equal("of 2", form.BindingNavigatorCountItem.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NavigatorMovesTheCurrentRow()
        Seed(3)
        Using form As WindowsApplication1.Form1 = OpenForm()
            form.BindingNavigatorMoveLastItem.PerformClick()
            Assert.Equal(2, form.TESTTABLE1DataGridView.CurrentCell.RowIndex)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal(1, form.TESTTABLE1DataGridView.CurrentCell.RowIndex)
            form.BindingNavigatorMoveFirstItem.PerformClick()
            Assert.Equal(0, form.TESTTABLE1DataGridView.CurrentCell.RowIndex)
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal(1, form.TESTTABLE1DataGridView.CurrentCell.RowIndex)
            'Enter in the position box, as a key press raises it.
            form.BindingNavigatorPositionItem.Text = "3"
            ' OnKeyDown is protected, so it is reached through reflection; position "3" counts
            ' from 1 and selects row index 2.
            GetType(ToolStripControlHost).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.BindingNavigatorPositionItem, New Object() {New KeyEventArgs(Keys.Enter)})
            Assert.Equal(2, form.TESTTABLE1DataGridView.CurrentCell.RowIndex)
        End Using
    End Sub

    <Fact>
    Public Sub AddNewAndSaveInsertsTheRow()
        Seed(1)
        Using form As WindowsApplication1.Form1 = OpenForm()
            form.BindingNavigatorAddNewItem.PerformClick()
            Dim grid As DataGridView = form.TESTTABLE1DataGridView
            'Mono leaves the current cell on the old row after Add new, so click into the new one.
            grid.CurrentCell = grid(1, 1)
            For column As Integer = 1 To 3
                ' Column 0, ID, is left empty so the table's auto-increment assigns it.
                grid(column, 1).Value = "new " & column
            Next
            form.TESTTABLE1BindingNavigatorSaveItem.PerformClick()
            Dim saved As DataTable = Rows()
            Assert.Equal(2, saved.Rows.Count)
            Assert.Equal("new 3", saved.Rows(1)("TABLE1FIELD3"))
            ' The in-memory ID matching the stored one shows that the -1 was replaced by the ID
            ' the database returned.
            Assert.Equal(saved.Rows(1)("ID"), form.DataSet1.TESTTABLE1.Rows(1)("ID"))
        End Using
    End Sub

    <Fact>
    Public Sub CellTypedAndSavedUpdatesTheRow()
        Seed(2)
        Using form As WindowsApplication1.Form1 = OpenForm()
            Dim grid As DataGridView = form.TESTTABLE1DataGridView
            grid.CurrentCell = grid(2, 1)
            grid.BeginEdit(True)
            ' The text sits only in the editing control, uncommitted; the assert checks that Save
            ' still carries it to the database.
            grid.EditingControl.Text = "changed"
            form.TESTTABLE1BindingNavigatorSaveItem.PerformClick()
            Assert.Equal("changed", Rows().Rows(1)("TABLE1FIELD2"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteAndSaveDeletesTheRow()
        Seed(2)
        ' The form opens on the first row, so deleting the current row should leave the second
        ' row, whose ID is kept here.
        Dim kept As Object = Rows().Rows(1)("ID")
        Using form As WindowsApplication1.Form1 = OpenForm()
            form.BindingNavigatorDeleteItem.PerformClick()
            form.TESTTABLE1BindingNavigatorSaveItem.PerformClick()
            Dim saved As DataTable = Rows()
            Assert.Equal(1, saved.Rows.Count)
            Assert.Equal(kept, saved.Rows(0)("ID"))
        End Using
    End Sub

    <Fact>
    Public Sub SecondFillReplacesTheRows()
        Seed(2)
        Dim data As New WindowsApplication1.DataSet1()
        Dim adapter As New WindowsApplication1.DataSet1TableAdapters.TESTTABLE1TableAdapter()
        adapter.Fill(data.TESTTABLE1)
        ' Re-seeding gives both rows new IDs, so without ClearBeforeFill the merge would leave 4
        ' rows instead of 2.
        Seed(2)
        adapter.Fill(data.TESTTABLE1)
        Assert.Equal(2, data.TESTTABLE1.Rows.Count)
    End Sub

    <Fact>
    Public Sub RowAddedAndSavedCanBeChangedAndSavedAgain()
        Seed(0)
        Dim data As New WindowsApplication1.DataSet1()
        Dim adapter As New WindowsApplication1.DataSet1TableAdapters.TESTTABLE1TableAdapter()
        ' Nothing for ID lets the auto-increment give the row -1.
        Dim row As DataRow = data.TESTTABLE1.Rows.Add(Nothing, "a", "b", "c")
        adapter.Update(data.TESTTABLE1)
        row("TABLE1FIELD1") = "again"
        ' This UPDATE finds the row by its database ID; if -1 were still there, no row would match
        ' and Update would throw DBConcurrencyException.
        adapter.Update(data.TESTTABLE1)
        Dim saved As DataTable = Rows()
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal("again", saved.Rows(0)("TABLE1FIELD1"))
    End Sub
End Class
