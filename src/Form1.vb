Public Class Form1

    Private Sub TESTTABLE1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TESTTABLE1BindingNavigatorSaveItem.Click
        Me.Validate()
        ' Mono's Validate leaves a cell being typed in edit mode, so its value would not be saved.
        Me.TESTTABLE1DataGridView.EndEdit()
        ' Commits the current row's pending edit into the table, or Update would miss it.
        Me.TESTTABLE1BindingSource.EndEdit()
        Me.TESTTABLE1TableAdapter.Update(Me.DataSet1.TESTTABLE1)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid shows no rows filled into its bound table, so it is bound again after the Fill.
        Me.TESTTABLE1DataGridView.DataSource = Nothing
        ' Replaces any loaded rows, because ClearBeforeFill is True.
        Me.TESTTABLE1TableAdapter.Fill(Me.DataSet1.TESTTABLE1)
        Me.TESTTABLE1DataGridView.DataSource = Me.TESTTABLE1BindingSource

    End Sub

    ' Mono's BindingNavigator does not read its position box, so Enter there moves to the typed position.
    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        Dim position As Integer
        If e.KeyCode = System.Windows.Forms.Keys.Enter AndAlso Integer.TryParse(Me.BindingNavigatorPositionItem.Text, position) Then
            Me.TESTTABLE1BindingSource.Position = position - 1
        End If
    End Sub

    Private Sub TESTTABLE1BindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TESTTABLE1BindingNavigator.RefreshItems

    End Sub
End Class
