' A shipping screen that records a case id against a shipment number, whether the case id comes
' from a barcode scan or is typed and sent with the process button. Both paths run Process, which
' requires both fields, checks that the case id is known, then passes both values to
' ModuleInventory.ProcessShip. The scanner is turned on when the form loads and turned off and
' disposed when it closes.
Imports System.Data.SqlServerCe

Public Class FormShip

#Region "Methods"

    Private Sub ButtonReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Close()
    End Sub

    Private Sub Barcode21_OnScan(ByVal scanDataCollection As Symbol.Barcode2.ScanDataCollection) Handles Barcode21.OnScan
        Dim oScanData As Symbol.Barcode2.ScanData = scanDataCollection.GetFirst
        ' Only a successful read fills the case box; a failed read is dropped with no message.
        If oScanData.Result = Symbol.Barcode2.Results.SUCCESS Then
            TextBoxCase.Text = oScanData.Text
            Process()
        End If
    End Sub
#End Region

#Region "Form Events"

    Private Sub FormShip_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Any error during scanner cleanup is swallowed so that closing the form does not raise
        ' it.
        Try
            If Me.Barcode21.EnableScanner = True Then
                Me.Barcode21.EnableScanner = False
            End If
            Me.Barcode21.Dispose()
            Me.Barcode21 = Nothing
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormShip_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Me.Barcode21.EnableScanner = False Then
                Me.Barcode21.EnableScanner = True
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Process"
    Private Sub Process()

        lblMessage.Text = ""

        If String.IsNullOrEmpty(TextBoxCase.Text) Then
            lblMessage.Text = "Please enter case id."
            Exit Sub
        End If
        If String.IsNullOrEmpty(TextBoxShipment.Text) Then
            lblMessage.Text = "Please enter shipment number."
            Exit Sub
        End If

        Dim WipTable = New Scanners.InventoryDataSetTableAdapters.tblFinishedGoodsTableAdapter
        ' A case id is accepted if either the finished-goods lookup returns rows or
        ' CheckLabelExist accepts it; CheckLabelExist runs only when the lookup finds none.
        If WipTable.GetDataByLabelCode(TextBoxCase.Text).Rows.Count = 0 AndAlso (Not ModuleInventory.CheckLabelExist(TextBoxCase.Text)) Then
            lblMessage.Text = "The case id " + TextBoxCase.Text + " is invalid."
            Exit Sub
        End If

        Call ModuleInventory.ProcessShip(TextBoxCase.Text, TextBoxShipment.Text)

        lblMessage.Text = "Transaction processed successfully with case ID: " + TextBoxCase.Text
        ' The shipment number is kept, so several cases can be shipped in a row against one
        ' shipment.
        TextBoxCase.Text = ""
        TextBoxCase.Focus()
    End Sub

    Private Sub ButtonProcess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonProcess.Click
        Call Process()
    End Sub

#End Region

End Class
