Public Class Form1

    Private Sub TESTTABLE1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TESTTABLE1BindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the current row's pending edit into the table, or Update would miss it.
        Me.TESTTABLE1BindingSource.EndEdit()
        Me.TESTTABLE1TableAdapter.Update(Me.DataSet1.TESTTABLE1)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Replaces any loaded rows, because ClearBeforeFill is True.
        Me.TESTTABLE1TableAdapter.Fill(Me.DataSet1.TESTTABLE1)

    End Sub

    Private Sub TESTTABLE1BindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TESTTABLE1BindingNavigator.RefreshItems

    End Sub
End Class
