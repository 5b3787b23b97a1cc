' Looks up a finished-goods case by the label code that is scanned or typed into the case box, and
' shows its details. The form turns the scanner on when it loads, and turns it off and disposes it
' when it closes. A successful scan, or leaving the case box, runs ProcessLabelCode. That method
' first queries tblFinishedGoods by label code and falls back to ModuleInventory.GetLabelData when
' no rows come back. The return-date and void-reason fields are shown only for Returned or Void
' status.
Option Strict Off

Public Class FormLookup

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Barcode21_OnScan(ByVal scanDataCollection As Symbol.Barcode2.ScanDataCollection)
        Dim scanData As Symbol.Barcode2.ScanData = scanDataCollection.GetFirst
        If scanData.Result = Symbol.Barcode2.Results.SUCCESS Then
            TextBoxCase.Text = scanData.Text
        End If
    End Sub

    Private Sub FormLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception from the scanner is swallowed, so the form still opens when scanning is
        ' unavailable.
        Try
            If (Barcode21.EnableScanner = False) Then
                Barcode21.EnableScanner = True
            End If
        Catch
        End Try
    End Sub

    Private Sub FormLookup_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Errors are ignored here too, so closing never fails because of the scanner.
        Try
            If (Barcode21.EnableScanner = True) Then
                Barcode21.EnableScanner = False
            End If
            Barcode21.Dispose()
            Barcode21 = Nothing
        Catch
        End Try
    End Sub

    Private Sub ButtonReturn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the first item of the collection is read. The lookup is called directly because setting
    ''' Text does not move focus, so LostFocus would not fire.
    ''' </summary>
    Private Sub Barcode21_OnScan_1(ByVal scanDataCollection As Symbol.Barcode2.ScanDataCollection) Handles Barcode21.OnScan
        Dim scanData As Symbol.Barcode2.ScanData = scanDataCollection.GetFirst
        If scanData.Result = Symbol.Barcode2.Results.SUCCESS Then
            TextBoxCase.Text = scanData.Text
            ProcessLabelCode()
        End If
    End Sub

    ''' <summary>
    ''' A missing key or a Nothing value gives "N/A". An empty format gives the plain string.
    ''' "#,##0.00" reads the value as a number, so 1234.5 becomes "1,234.50". Any other format is
    ''' treated as a date pattern.
    ''' </summary>
    Public Function GetValueAsString(ByVal row As System.Collections.Specialized.ListDictionary, ByVal [column] As String, Optional ByVal format As String = "") As String
        If row(column) IsNot Nothing Then
            If format = "" Then
                Return CStr(row(column))
            ElseIf format = "#,##0.00" Then
                Return CDbl(row(column)).ToString(format)
            Else
                Return Convert.ToDateTime(row(column)).ToString(format)
            End If
        End If
        Return "N/A"
    End Function

    Private Sub ProcessLabelCode()
        ' The message is cleared first so an earlier "invalid" message does not linger after a
        ' good lookup.
        Me.lblMessage.Text = ""
        Dim labelCode As String = TextBoxCase.Text

        ' An empty box does nothing, and the fields keep whatever the last lookup showed.
        If labelCode.Length > 0 Then
            Dim fgTable As New Scanners.InventoryDataSetTableAdapters.tblFinishedGoodsTableAdapter()
            Dim fgDataTable As InventoryDataSet.tblFinishedGoodsDataTable = fgTable.GetDataByLabelCode(labelCode)

            ' No match in tblFinishedGoods leads to the fallback label data.
            If fgDataTable.Rows.Count = 0 Then
                'select from finishedgood tables
                Dim arrayList As ArrayList = ModuleInventory.GetLabelData(labelCode)
                ' When nothing is found, only the message changes, and the other boxes keep their
                ' previous values.
                If (arrayList Is Nothing) OrElse (arrayList.Count = 0) Then
                    Me.lblMessage.Text = ("The case id " + labelCode + " is invalid.")
                Else
                    ' Only the first dictionary in the list is used.
                    Dim row As Collections.Specialized.ListDictionary = CType(arrayList(0), Collections.Specialized.ListDictionary)
                    Me.TextBoxLocation.Text = GetValueAsString(row, "location")
                    Me.TextBoxMerge.Text = GetValueAsString(row, "fgmerge")
                    ' The three weights are joined with slashes, for example
                    ' "1,200.00/50.00/1,250.00". Any missing part shows as "N/A".
                    Me.TextBoxNet.Text = (GetValueAsString(row, "netweight", "#,##0.00") + ("/" + (GetValueAsString(row, "tareweight", "#,##0.00") + ("/" + GetValueAsString(row, "grossweight", "#,##0.00")))))
                    Me.TextBoxStatus.Text = GetValueAsString(row, "status")
                    ' The third argument makes the status comparison ignore case, so "returned"
                    ' also matches.
                    If String.Compare(GetValueAsString(row, "status"), "Returned", True) = 0 Then
                        LabelVoid.Visible = False
                        TextBoxVoid.Visible = False
                        TextBoxVoid.Text = ""
                        LabelDate.Visible = True
                        TextBoxDate.Visible = True
                        TextBoxDate.Text = GetValueAsString(row, "returndate", "yyyy-MM-dd")
                    ElseIf String.Compare(GetValueAsString(row, "status"), "Void", True) = 0 Then
                        LabelVoid.Visible = True
                        TextBoxVoid.Visible = True
                        TextBoxDate.Visible = True
                        LabelDate.Visible = True
                        ' Void cases show the return date as well as the reason.
                        TextBoxDate.Text = GetValueAsString(row, "returndate", "yyyy-MM-dd")
                        TextBoxVoid.Text = ""
                        Dim vTable As New Scanners.InventoryDataSetTableAdapters.VoidTableAdapter()
                        ' The reason comes from the first matching void row. With no match, the
                        ' box stays empty.
                        For Each vRow As InventoryDataSet.VoidRow In (vTable.GetDataByCode(GetValueAsString(row, "voidcode"))).Rows
                            TextBoxVoid.Text = vRow.Reason
                            Exit For
                        Next

                    Else
                        ' Any other status hides both the date and void fields.
                        LabelVoid.Visible = False
                        TextBoxVoid.Visible = False
                        TextBoxVoid.Text = ""
                        LabelDate.Visible = False
                        TextBoxDate.Visible = False
                    End If
                End If
            Else
                'select from tblFinishedGoods table
                For Each fgRow As InventoryDataSet.tblFinishedGoodsRow In fgDataTable.Rows
                    ' Only the first row is shown, because the loop exits after one pass.
                    Me.TextBoxLocation.Text = fgRow.Location
                    Me.TextBoxMerge.Text = fgRow.FGMerge
                    Me.TextBoxNet.Text = (fgRow.NetWeight.ToString("#,##0.00") + ("/" + (fgRow.TareWeight.ToString("#,##0.00") + ("/" + fgRow.GrossWeight.ToString("#,##0.00")))))
                    Me.TextBoxStatus.Text = fgRow.Status
                    If String.Compare(fgRow.Status, "Returned", True) = 0 Then
                        LabelVoid.Visible = False
                        TextBoxVoid.Visible = False
                        TextBoxVoid.Text = ""
                        LabelDate.Visible = True
                        TextBoxDate.Visible = True
                        ' IsReturnDateNull is checked first, because reading a null column of a
                        ' typed dataset row throws.
                        TextBoxDate.Text = If(fgRow.IsReturnDateNull, "N/A", fgRow.ReturnDate.ToString("yyyy-MM-dd"))
                    ElseIf String.Compare(fgRow.Status, "Void", True) = 0 Then
                        LabelVoid.Visible = True
                        TextBoxVoid.Visible = True
                        LabelDate.Visible = True
                        TextBoxDate.Visible = True
                        TextBoxDate.Text = If(fgRow.IsReturnDateNull, "N/A", fgRow.ReturnDate.ToString("yyyy-MM-dd"))
                        TextBoxVoid.Text = ""
                        Dim vTable As New Scanners.InventoryDataSetTableAdapters.VoidTableAdapter()
                        ' As in the fallback branch, the first matching void reason wins.
                        For Each vRow As InventoryDataSet.VoidRow In (vTable.GetDataByCode(fgRow.VoidCode)).Rows
                            TextBoxVoid.Text = vRow.Reason
                            Exit For
                        Next

                    Else
                        LabelVoid.Visible = False
                        TextBoxVoid.Visible = False
                        TextBoxVoid.Text = ""
                        LabelDate.Visible = False
                        TextBoxDate.Visible = False
                    End If
                    Exit For
                Next
            End If

            fgTable = Nothing
        End If
    End Sub

    Private Sub TextBoxCase_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCase.LostFocus
        ' Leaving the box runs the lookup for a hand-typed code. Because a scan also calls it, one
        ' code can be looked up twice.
        ProcessLabelCode()
    End Sub

End Class
