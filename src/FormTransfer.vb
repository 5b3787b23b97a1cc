Imports Scanners.InventoryDataSetTableAdapters

Public Class FormTransfer

    Private Sub ButtonReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only scans the reader reports as successful are used. A location scan selects the location
    ''' and submits only if a case is already entered. Any other scan becomes the case and always
    ''' goes to Process, which reports whatever is still missing.
    ''' </summary>
    Private Sub Barcode21_OnScan(ByVal scanDataCollection As Symbol.Barcode2.ScanDataCollection) Handles Barcode21.OnScan
        Dim data As Symbol.Barcode2.ScanData = scanDataCollection.GetFirst
        If (data.Result = Symbol.Barcode2.Results.SUCCESS) Then
            ' A scan matching a listed location selects that location; any other scan is the case.
            For iIndex As Integer = 0 To ComboBoxLocation.Items.Count - 1
                If ComboBoxLocation.Items(iIndex) = data.Text Then
                    ComboBoxLocation.SelectedIndex = iIndex
                    If Not String.IsNullOrEmpty(TextBoxCase.Text) Then
                        Process()
                    End If
                    Exit Sub
                End If
            Next
            TextBoxCase.Text = data.Text
            Process()
        End If
    End Sub

    ''' <summary>
    ''' Switches the reader off and disposes it. Any error is swallowed, so closing never fails
    ''' because of the reader.
    ''' </summary>
    Private Sub FormTransfer_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Try
            If (Barcode21.EnableScanner) Then
                Barcode21.EnableScanner = False
            End If
            Barcode21.Dispose()
            Barcode21 = Nothing
        Catch
        End Try
    End Sub

    Private Sub FormTransfer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Type 2 are the transfer locations; type 1 belong to Locate and Inventory, type 3 is NA.
            For Each dLocation As InventoryDataSet.LocationsRow In New LocationsTableAdapter().GetDataByLocationType(2).Rows
                ComboBoxLocation.Items.Add(dLocation.Location)
            Next

            ' Errors while loading or enabling are swallowed, so the form can open with an empty
            ' list or with the reader off.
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
        lblMessage.Text = ""
        If (ComboBoxLocation.SelectedIndex < 0) Then
            lblMessage.Text = "Please select a location."
            Exit Sub
        End If
        If String.IsNullOrEmpty(TextBoxCase.Text) Then
            lblMessage.Text = "Please enter case id."
            Exit Sub
        End If
        If String.IsNullOrEmpty(TextBoxShipment.Text) Then
            lblMessage.Text = "Please enter shipment number."
            Exit Sub
        End If

        ' The case passes if the local finished-goods table has the label. Only when no local row
        ' is found does AndAlso go on to ask the server through CheckLabelExist.
        If New tblFinishedGoodsTableAdapter().GetDataByLabelCode(TextBoxCase.Text).Rows.Count = 0 AndAlso ModuleInventory.CheckLabelExist(TextBoxCase.Text) = False Then
            lblMessage.Text = "The case id " + TextBoxCase.Text + " is invalid."
            Exit Sub
        End If

        ' The combo index is the row index of the same query that filled the combo at load.
        Dim locationGuid As Guid = CType(New LocationsTableAdapter().GetDataByLocationType(2).Rows(ComboBoxLocation.SelectedIndex)("LocationGuid"), Guid)

        ' The result is not checked. ProcessTransaction returns True even when the server refuses
        ' and the row is kept locally, so the success message always shows.
        ModuleInventory.ProcessTransfer(TextBoxCase.Text, TextBoxShipment.Text, locationGuid)
        lblMessage.Text = "Transaction processed successfully with case ID: " + TextBoxCase.Text
        ' Only the case is cleared. Location and shipment stay, so the next case goes to the same
        ' place.
        TextBoxCase.Text = ""
        TextBoxCase.Focus()
    End Sub

End Class
