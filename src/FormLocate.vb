' Records where a case is located. The user picks a type-1 location and enters or scans a case ID,
' and Process checks both before passing them to ModuleInventory.ProcessLocate. Load fills the
' location list and turns the scanner on, and Closed turns it off. Process finds the location by
' querying the same list again and using the selected index, so both queries must return rows in
' the same order.
Imports System.Data.SqlServerCe
Imports System.Data
Imports Scanners.InventoryDataSetTableAdapters

Public Class FormLocate

    Private Sub ButtonReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' If a scan matches a listed location, that location is selected, and the case is processed
    ''' only if a case ID is already entered. Any other scan becomes the case ID and is processed at
    ''' once, so it reports an error if no location has been chosen yet.
    ''' </summary>
    Private Sub Barcode21_OnScan(ByVal scanDataCollection As Symbol.Barcode2.ScanDataCollection) Handles Barcode21.OnScan
        Dim data As Symbol.Barcode2.ScanData
        Dim str As String
        Dim iIndex As Integer
        data = scanDataCollection.GetFirst
        If (data.Result = Symbol.Barcode2.Results.SUCCESS) Then
            str = data.Text
            For iIndex = 0 To ComboBoxLocation.Items.Count - 1
                If ComboBoxLocation.Items(iIndex) = str Then
                    ComboBoxLocation.SelectedIndex = iIndex
                    If Not String.IsNullOrEmpty(TextBoxCase.Text) Then
                        Process()
                    End If
                    Exit Sub
                End If
            Next
            TextBoxCase.Text = str
            Process()

        End If
    End Sub

    Private Sub FormLocate_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Try
            If (Barcode21.EnableScanner) Then
                Barcode21.EnableScanner = False
            End If
            ' Any error while shutting down the scanner is swallowed, so closing the form does not
            ' raise.
            Barcode21.Dispose()
            Barcode21 = Nothing
        Catch
        End Try
    End Sub

    Private Sub FormLocate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim tblLocations As LocationsTableAdapter = New LocationsTableAdapter
            Dim dLocation As InventoryDataSet.LocationsRow
            For Each dLocation In tblLocations.GetDataByLocationType(1).Rows
                ComboBoxLocation.Items.Add(dLocation.Location)
            Next

            ' enable scanner
            If (Barcode21.EnableScanner = False) Then
                Barcode21.EnableScanner = True
            End If
        Catch
        End Try
    End Sub

    Private Sub ButtonProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProcess.Click
        Process()
    End Sub

    Private Sub Process()
        Dim tblBundleLabels As tblFinishedGoodsTableAdapter
        Dim bundlelabels As DataTable
        Dim tblLocations As LocationsTableAdapter
        Dim drow As DataRow
        Dim locationGuid As Guid
        lblMessage.Text = ""
        If (ComboBoxLocation.SelectedIndex < 0) Then
            lblMessage.Text = "Please select a location."
            Exit Sub
        End If
        If String.IsNullOrEmpty(TextBoxCase.Text) Then
            lblMessage.Text = "Please enter case id."
            Exit Sub
        End If

        tblBundleLabels = New tblFinishedGoodsTableAdapter
        bundlelabels = tblBundleLabels.GetDataByLabelCode(TextBoxCase.Text)
        ' A case ID is rejected only when it has no finished-goods row and CheckLabelExist also
        ' returns False.
        If bundlelabels.Rows.Count = 0 AndAlso ModuleInventory.CheckLabelExist(TextBoxCase.Text) = False Then
            lblMessage.Text = "The case id " + TextBoxCase.Text + " is invalid."
            Exit Sub
        End If

        tblLocations = New LocationsTableAdapter
        ' The combo index matches the row position because Load added the items in this query's
        ' order. For example, index 2 picks the third type-1 row and its LocationGuid.
        drow = tblLocations.GetDataByLocationType(1).Rows(ComboBoxLocation.SelectedIndex)
        locationGuid = CType(drow("LocationGuid"), Guid)

        ' process locate
        ModuleInventory.ProcessLocate(TextBoxCase.Text, locationGuid)
        lblMessage.Text = "Transaction processed successfully with case ID: " + TextBoxCase.Text
        ' The case ID is cleared and refocused for the next case, and the chosen location stays
        ' selected.
        TextBoxCase.Text = ""
        TextBoxCase.Focus()
    End Sub

End Class
