''' <summary>
''' Voids a case: void reasons fill the combo box on load, and a case id comes from a barcode scan
''' or from the text box with the Process button. Both paths run Process, which needs a reason and a
''' case id, accepts the id if it has a finished goods row or CheckLabelExist returns True, then
''' sends it with the reason's VoidGuid to ProcessVoid. The scanner is enabled on load and disabled
''' and disposed on close.
''' </summary>
Public Class FormVoid

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The scanner is turned off before it is disposed, and any error is swallowed so closing is
    ''' not interrupted.
    ''' </summary>
    Private Sub FormVoid_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Try
            If Barcode21.EnableScanner = True Then
                Barcode21.EnableScanner = False
            End If
            Barcode21.Dispose()
            Barcode21 = Nothing
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormVoid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'Load Void Codes
            Dim adapter As Scanners.InventoryDataSetTableAdapters.VoidTableAdapter
            adapter = New Scanners.InventoryDataSetTableAdapters.VoidTableAdapter

            For Each vwRow As InventoryDataSet.VoidRow In adapter.GetData.Rows
                ComboBoxVoid.Items.Add(vwRow.Reason)
            Next


            If Barcode21.EnableScanner = False Then
                Barcode21.EnableScanner = True
            End If
        Catch

        End Try
    End Sub

    Private Sub Barcode21_OnScan(ByVal scanDataCollection As Symbol.Barcode2.ScanDataCollection) Handles Barcode21.OnScan
        Dim scanData As Symbol.Barcode2.ScanData = scanDataCollection.GetFirst
        ' Only the first item in the collection is read; a failed read leaves the text box
        ' unchanged and nothing is processed.
        If scanData.Result = Symbol.Barcode2.Results.SUCCESS Then
            TextBoxCase.Text = scanData.Text
            Process()
        End If
    End Sub

    Private Sub ButtonProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProcess.Click
        Process()
    End Sub

    Private Sub Process()
        lblMessage.Text = ""
        'Check if user selected reason
        If ComboBoxVoid.SelectedIndex < 0 Then
            lblMessage.Text = "Please select a void code."
            Exit Sub
        End If

        If String.IsNullOrEmpty(TextBoxCase.Text) Then
            lblMessage.Text = "Please enter case id."
            Exit Sub
        End If

        Dim isLotExist As Boolean = False
        Dim adapterFG As Scanners.InventoryDataSetTableAdapters.tblFinishedGoodsTableAdapter
        adapterFG = New Scanners.InventoryDataSetTableAdapters.tblFinishedGoodsTableAdapter
        If adapterFG.GetDataByLabelCode(TextBoxCase.Text).Rows.Count = 0 Then
            isLotExist = CheckLabelExist(TextBoxCase.Text)
        Else
            isLotExist = True
        End If
        If Not isLotExist Then
            lblMessage.Text = "The case id " + TextBoxCase.Text + " is invalid."
            Exit Sub
        End If


        Dim adapterV As Scanners.InventoryDataSetTableAdapters.VoidTableAdapter

        adapterV = New Scanners.InventoryDataSetTableAdapters.VoidTableAdapter
        ' A fresh Void query is indexed by the combo selection, so this relies on the rows coming
        ' back in the same order as when the list was filled at load.
        ProcessVoid(TextBoxCase.Text, CType(adapterV.GetData().Rows(ComboBoxVoid.SelectedIndex)("VoidGuid"), Guid))
        lblMessage.Text = "Transaction processed successfully with case ID: " + TextBoxCase.Text
        TextBoxCase.Text = ""
        TextBoxCase.Focus()

    End Sub
End Class
