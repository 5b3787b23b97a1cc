Imports Scanners.InventoryDataSetTableAdapters

''' <summary>
''' Drives FormLookup and FormTransaction with scans and button clicks against the stub server and
''' the local tables, then checks the text boxes and message label they fill. Lookup is checked
''' while the server runs with only voids synced, and again after goods are synced and the server is
''' stopped. In that second pass the void case 100200305 keeps its void reason, but its date becomes
''' N/A. History checks that Delete and Edit do nothing on an empty list, that Edit rewrites a
''' case's location, and that Delete removes only the selected transaction.
''' </summary>
Public Class LookupAndHistoryTests
    Inherits TestSupport

    <Fact>
    Public Sub LookupShowsAServerCaseThenSyncedCasesWithTheirWeights()
        StartServer()
        SyncVoids()
        Using form As New FormLookup
            form.Show()
            Scan(form, "100200305")
            Assert.Equal("NA", form.TextBoxLocation.Text)
            Assert.Equal("Void", form.TextBoxStatus.Text)
            Assert.Equal("Damaged", form.TextBoxVoid.Text)
            Assert.Equal("2026-12-05", form.TextBoxDate.Text)
            Scan(form, "999999999")
            Assert.Equal("The case id 999999999 is invalid.", form.lblMessage.Text)

            SyncGoods()
            StopServer()
            Scan(form, "100200301")
            Assert.Equal("", form.lblMessage.Text)
            ' In the expected text the third figure is the sum of the first two: 412.50 + 20.50 =
            ' 433.00.
            Assert.Equal("412.50/20.50/433.00", form.TextBoxNet.Text)
            Scan(form, "100200305")
            Assert.Equal("Damaged", form.TextBoxVoid.Text)
            Assert.Equal("N/A", form.TextBoxDate.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HistoryDeletesForGoodAndEditsTheSelectedTransactionsCase()
        StartServer()
        SyncLocations()
        SyncGoods()
        StopServer()
        LogIn()
        Using empty As New FormTransaction
            empty.Show()
            ' With no transactions, both buttons are expected to do nothing: the form stays shown
            ' and no FormEdit opens.
            empty.BtnDelete.PerformClick()
            empty.BtnEdit.PerformClick()
            Assert.True(empty.Visible)
            Assert.Empty(Application.OpenForms.OfType(Of FormEdit)())
        End Using
        ProcessLocate("100200301", New Guid("11111111-aaaa-4aaa-8aaa-000000000001"))
        ProcessShip("100200399", "S-1")

        Using form As New FormTransaction
            form.Show()
            Assert.Equal(2, form.TransactionsBindingSource.Count)

            ' Row 1 holds the ship of 100200399, a label that is not in the synced goods, so Edit
            ' only reports an invalid case id and opens no form.
            form.DataGridTransaction.CurrentRowIndex = 1
            form.BtnEdit.PerformClick()
            Assert.Equal("The case id 100200399 is invalid.", form.lblMessage.Text)

            form.DataGridTransaction.CurrentRowIndex = 0
            form.BtnEdit.PerformClick()
            Using edit As FormEdit = Application.OpenForms.OfType(Of FormEdit).Single()
                Assert.Equal("100200301", edit.TextBoxCase.Text)
                Assert.Equal("A-01", edit.TextBoxLocation.Text)
                edit.TextBoxLocation.Text = "B-02"
                edit.Button1.PerformClick()
            End Using
            Assert.Equal("B-02", New tblFinishedGoodsTableAdapter().GetDataByLabelCode("100200301").Single().Location)

            form.DataGridTransaction.CurrentRowIndex = 0
            form.BtnDelete.PerformClick()
        End Using
        ' Deleting row 0, the locate of 100200301, leaves the ship of 100200399 as the single
        ' stored transaction.
        Assert.Equal("100200399", New TransactionsTableAdapter().GetData().Single().Label)

        ProcessLocate("100200306", New Guid("11111111-aaaa-4aaa-8aaa-000000000001"))
        Using form As New FormTransaction
            form.Show()
            form.DataGridTransaction.CurrentRowIndex = 1
            form.BtnEdit.PerformClick()
            Using edit As FormEdit = Application.OpenForms.OfType(Of FormEdit).Single()
                Assert.True(edit.TextBoxDate.Visible)
            End Using
        End Using
    End Sub
End Class
