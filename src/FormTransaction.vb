Public Class FormTransaction
    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FormTransaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each load replaces the Transactions rows rather than
        ' appending to them.
        Me.TransactionsTableAdapter.Fill(Me.InventoryDataSet.Transactions)

    End Sub

    Private Sub ButtonReturn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' CurrentRowIndex is -1 when the grid has no current row, and past the rows on the grid's
        ' add-new row, as with an empty table.
        If DataGridTransaction.CurrentRowIndex > -1 AndAlso DataGridTransaction.CurrentRowIndex < InventoryDataSet.Transactions.Rows.Count Then
            InventoryDataSet.Transactions.Rows(Me.DataGridTransaction.CurrentRowIndex).Delete()
            TransactionsTableAdapter.Update(InventoryDataSet.Transactions)
        End If
    End Sub

    Private Sub BtnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEdit.Click
        If DataGridTransaction.CurrentRowIndex > -1 AndAlso DataGridTransaction.CurrentRowIndex < InventoryDataSet.Transactions.Rows.Count Then
            Dim label As String = InventoryDataSet.Transactions(Me.DataGridTransaction.CurrentRowIndex).Label
            Dim goodsAdapter As New InventoryDataSetTableAdapters.tblFinishedGoodsTableAdapter
            If goodsAdapter.FillByLabelCode(InventoryDataSet.tblFinishedGoods, label) = 0 Then
                lblMessage.Text = "The case id " + label + " is invalid."
                Exit Sub
            End If
            Dim FormEdit As New FormEdit
            ' The edit form gets a reference to the case's finished-goods row, so its changes apply
            ' to this dataset.
            FormEdit._Row = InventoryDataSet.tblFinishedGoods.Rows(0)
            FormEdit.Show()
        End If
    End Sub


End Class
