' Shows one finished-goods row for editing. On load, LoadData copies the row's fields into text
' boxes, and the status picks which void and date controls are visible. Button1 writes the date,
' location, merge and status boxes back into the same row and saves it through the
' tblFinishedGoods table adapter. _Row must be assigned before the form loads, because LoadData
' reads it without a null check.
Imports System.Data.SqlServerCe


Public Class FormEdit
    ''' <summary>
    ''' Must be set before the form is shown; LoadData reads it and Save writes edits back into it
    ''' and stores it in the local tblFinishedGoods.
    ''' </summary>
    Public _Row As DataRow

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FormEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadData()
    End Sub

    Private Sub FormEdit_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
    End Sub

    Private Sub ButtonReturn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    Private Sub LoadData()
        lblMessage.Text = ""
        Me.TextBoxCase.Text = _Row.Item("Label")
        Me.TextBoxLocation.Text = _Row.Item("Location")
        Me.TextBoxMerge.Text = _Row.Item("FGMerge")
        ' The three weights are joined with slashes, so 12.5, 0.75 and 13.25 show as
        ' "12.50/0.75/13.25". Button1_Click never parses this box back into the row.
        Me.TextBoxNet.Text = Format(_Row.Item("NetWeight"), "#,##0.00") & "/" & Format(_Row.Item("TareWeight"), "#,##0.00") & "/" & Format(_Row.Item("GrossWeight"), "#,##0.00")
        Me.TextBoxStatus.Text = _Row.Item("Status")
        ' The comparison ignores case, so "RETURNED" and "returned" both take this branch.
        If String.Compare(_Row.Item("Status"), "Returned", True) = 0 Then
            Me.LabelVoid.Visible = False
            Me.TextBoxVoid.Visible = False
            Me.TextBoxVoid.Text = ""

            Me.LabelDate.Visible = True
            Me.TextBoxDate.Visible = True
            Me.TextBoxDate.Text = If(IsDBNull(_Row.Item("ReturnDate")), "", Format(_Row.Item("ReturnDate"), "yyyy-MM-dd"))
        ElseIf String.Compare(_Row.Item("Status"), "Void", True) = 0 Then
            Me.LabelVoid.Visible = True
            Me.TextBoxVoid.Visible = True
            Me.LabelDate.Visible = True
            Me.TextBoxDate.Visible = True
            Me.TextBoxDate.Text = If(IsDBNull(_Row.Item("ReturnDate")), "", Format(_Row.Item("ReturnDate"), "yyyy-MM-dd"))

            Dim _VoidTA As New InventoryDataSetTableAdapters.VoidTableAdapter
            ' Only the first matching void row's Reason is shown. If no row matches, the box keeps
            ' the text it already had.
            For Each voidRow As InventoryDataSet.VoidRow In _VoidTA.GetDataByCode(_Row.Item("VoidCode")).Rows
                Me.TextBoxVoid.Text = voidRow.Reason
                Exit For
            Next
        Else
            Me.LabelVoid.Visible = False
            Me.TextBoxVoid.Visible = False
            Me.TextBoxVoid.Text = ""


            Me.LabelDate.Visible = False
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty date box leaves the stored ReturnDate unchanged rather than clearing it.
        If Me.TextBoxDate.Text <> "" Then _Row.Item("ReturnDate") = Me.TextBoxDate.Text
        _Row.Item("Location") = Me.TextBoxLocation.Text
        _Row.Item("FGMerge") = Me.TextBoxMerge.Text
        _Row.Item("Status") = Me.TextBoxStatus.Text
        ' Updating a single row sends it to the database only if its RowState records a change.
        Call New InventoryDataSetTableAdapters.tblFinishedGoodsTableAdapter().Update(_Row)
    End Sub
End Class
