' Records a case at a location: load fills the location list and turns the scanner on. A scan
' selects a matching location, or otherwise becomes the case ID. Process checks the input and
' hands the case ID and location Guid to ProcessInventory. Closing turns the scanner off and frees
' it.
Imports Symbol.Barcode2

Public Class FormInventory
    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the first item of the scan collection is read, and only when its result is SUCCESS.
    ''' </summary>
    Private Sub Barcode21_OnScan(ByVal scanDataCollection As Symbol.Barcode2.ScanDataCollection) Handles Barcode21.OnScan
        Dim scandata As ScanData = scanDataCollection.GetFirst

        If scandata.Result = Results.SUCCESS Then
            Dim sData As String = scandata.Text 'The scan result is stored in .Text property
            Dim iCount As Integer

            ' A scan that equals a listed location only selects it. It runs Process only if a case
            ' ID is already typed, so the location can be scanned before or after the case.
            For iCount = 0 To ComboBoxLocation.Items.Count - 1
                If ComboBoxLocation.Items.Item(iCount) = sData Then
                    ComboBoxLocation.SelectedIndex = iCount
                    If Not String.IsNullOrEmpty(TextBoxCase.Text) Then
                        Call Process()
                    End If
                    Exit Sub
                End If
            Next

            ' A scan that matches no location replaces the case text and is processed at once.
            TextBoxCase.Text = sData

            Call Process()
        End If
    End Sub

    Private Sub FormInventory_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Try
            If Barcode21.EnableScanner Then
                Barcode21.EnableScanner = False
            End If
            Barcode21.Dispose()
            Barcode21 = Nothing
        Catch
        End Try
    End Sub

    Private Sub FormInventory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim odaLocations As New InventoryDataSetTableAdapters.LocationsTableAdapter

            ' Location type 1 fills the list in query order. Process relies on that same order.
            For Each row As InventoryDataSet.LocationsRow In odaLocations.GetDataByLocationType(1)
                ComboBoxLocation.Items.Add(row.Location)
            Next

            If Barcode21.EnableScanner = False Then
                Barcode21.EnableScanner = True
            End If
        Catch
        End Try
    End Sub

    Private Sub ButtonProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProcess.Click
        Call Process()
    End Sub

    Private Sub Process()
        lblMessage.Text = ""

        If ComboBoxLocation.SelectedIndex < 0 Then
            lblMessage.Text = "Please select a location."
            Exit Sub
        End If

        If String.IsNullOrEmpty(TextBoxCase.Text) Then
            lblMessage.Text = "Please enter case id."
            Exit Sub
        End If

        ' Only the length is checked, not the characters. "123456789" passes and "12345678" stops
        ' here.
        If Len(TextBoxCase.Text) <> 9 Then
            lblMessage.Text = "Case id must be 9 digits long."
            Exit Sub
        End If

        Dim odaFin As New InventoryDataSetTableAdapters.tblFinishedGoodsTableAdapter
        Dim odaLocations As New InventoryDataSetTableAdapters.LocationsTableAdapter

        Dim caseId As String = TextBoxCase.Text
        ' The combo index is used as a row index in a fresh query. This holds only while that
        ' query returns the same rows in the same order as at load.
        Dim locationGuid As Guid = odaLocations.GetDataByLocationType(1).Rows(ComboBoxLocation.SelectedIndex).Item("LocationGuid")

        Call ProcessInventory(caseId, locationGuid)

        ' The message reads the case text before the next line clears it.
        lblMessage.Text = "Inventory processed successfully with case ID: " + TextBoxCase.Text
        TextBoxCase.Text = ""
        TextBoxCase.Focus()
    End Sub
End Class
