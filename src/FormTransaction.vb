Public Class FormTransaction
    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FormLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each load replaces the Transactions rows rather than
        ' appending to them.
        Me.TransactionsTableAdapter.Fill(Me.InventoryDataSet.Transactions)

    End Sub

    Private Sub ButtonReturn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' CurrentRowIndex is -1 when the grid has no current row, as with an empty table.
        If DataGridTransaction.CurrentRowIndex > -1 Then
            InventoryDataSet.Tables(0).Rows(Me.DataGridTransaction.CurrentRowIndex).Delete()
            InventoryDataSet.AcceptChanges()
        End If
    End Sub

    Private Sub BtnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEdit.Click
        If DataGridTransaction.CurrentRowIndex > -1 Then
            Dim FormEdit As New FormEdit
            ' The edit form gets a reference to this DataRow, so its changes apply to this
            ' dataset.
            FormEdit._Row = InventoryDataSet.Tables(0).Rows(Me.DataGridTransaction.CurrentRowIndex)
            FormEdit.Show()
        End If
    End Sub


End Class
