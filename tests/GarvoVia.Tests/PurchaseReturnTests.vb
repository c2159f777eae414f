Imports GarvoVia

''' <summary>Purchase returns: the return dialog, and the list with its searches, edit, delete and prints.</summary>
Public Class PurchaseReturnTests
    Inherits FormsTest

    Public Sub New()
        ' Item 1 has 20 in stock worth 40, at 2 each; item 2 has 8 worth 32, at 4 each. Purchase 1
        ' holds both items, and purchase 2 holds 10 of item 1 only.
        TestDb.Exec("insert into Items values (1,'Tablet','Acme','Aspirin','B1',2,3,20,40,'','2027/01/01')")
        TestDb.Exec("insert into Items values (2,'Syrup','Acme','Cough','B2',4,6,8,32,'','2027/01/01')")
        TestDb.Exec("insert into Purchase values (1,'2026/12/01',1,'Acme','Road 2, Springfield',40,2,0.4,0,42.4)")
        TestDb.Exec("insert into Purchase values (2,'2026/12/02',1,'Acme','Road 2, Springfield',20,1,0.2,0,21.2)")
        TestDb.Exec("insert into PurchaseItem values (1,1,'Aspirin',10,2,20)")
        TestDb.Exec("insert into PurchaseItem values (1,2,'Cough',5,4,20)")
        TestDb.Exec("insert into PurchaseItem values (2,1,'Aspirin',10,2,20)")
        Dialogs.Answer = DialogResult.Yes
        ' The list form is opened after the rows are seeded, so it loads them.
        Open(MyProject.Forms.frmPurchaseReturn)
    End Sub

    ''' <summary>The dialogs keep their connections open: a default instance must not outlive its test's database.</summary>
    Public Overrides Sub Dispose()
        ' Setting a default instance to Nothing makes the next access build a fresh dialog.
        MyProject.Forms.frmPurchaseReturnAdd = Nothing
        MyProject.Forms.frmPurchaseReturnEdit = Nothing
        MyBase.Dispose()
    End Sub

    ''' <summary>Add New, then in the dialog: the purchase on the given row of its list, each item with its quantity, Save.</summary>
    Private Function AddReturn(ByVal purchaseRow As Integer, ByVal ParamArray itemsAndQtys() As String) As String()
        ' The totals are captured inside the handler before Save and are returned once the Add New
        ' click completes.
        Dim totals As String() = Nothing
        Dialogs.WhenShown(Of frmPurchaseReturnAdd)(
            Sub(f)
                ' Clicking the purchase number box and then a row of its list picks the purchase.
                Raise(f.txtSalesNo, "OnClick")
                ClickRow(f.dgrdSelectPurchase, purchaseRow)
                ' The arguments come in pairs: the item number at an even index, and its quantity
                ' right after it.
                For i As Integer = 0 To itemsAndQtys.Length - 1 Step 2
                    f.txtItemNo.Text = itemsAndQtys(i)
                    ' Enter in the item box, rather than the Search button, looks up the item
                    ' typed there.
                    Raise(f.txtItemNo, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                    f.txtReturnQty.Text = itemsAndQtys(i + 1)
                    f.btnAdd.PerformClick()
                Next
                ' The order is return number, vendor, amount, tax, additional tax and total.
                totals = {f.txtSalesReturnNo.Text, f.txtVendorName.Text, f.txtAmount.Text, f.txtTax.Text, f.txtAdditionalTax.Text, f.txtTotalAmount.Text}
                f.btnSave.PerformClick()
            End Sub)
        MyProject.Forms.frmPurchaseReturn.btnAddNew.PerformClick()
        Return totals
    End Function

    <Fact>
    Public Sub ReturnsLowerStockAndWriteTheirItemsAndTotalsAtTheStoresTaxRates()
        ' First return: 3×2 + 1×4 = 10, tax 5% = 0.5, additional tax 1% = 0.1, total 10.6. Second
        ' return: 2×2 = 4, giving 0.2, 0.04 and 4.24.
        Assert.Equal({"10001", "Acme", "10", "0.5", "0.1", "10.6"}, AddReturn(0, "1", "3", "2", "1"))
        Assert.Equal({"10002", "Acme", "4", "0.2", "0.04", "4.24"}, AddReturn(1, "1", "2"))

        ' Item 1: 20−3−2 = 15 in stock, and 15×2 = 30. Item 2: 8−1 = 7, and 7×4 = 28.
        Assert.Equal({"15,30", "7,28"}, Rows("select QtyAvailable, StockValue from Items"))
        Assert.Equal({"10001,1,Aspirin,3,2,6", "10001,2,Cough,1,4,4", "10002,1,Aspirin,2,2,4"}, Rows("select * from PurchaseReturnItem"))
        ' The return date is today's date in yyyy/MM/dd; the purchase number and date are copied
        ' from the chosen purchase, and the notes default to a dash.
        Assert.Equal({"10001," & Format(Now, "yyyy/MM/dd") & ",1,2026/12/01,1,Acme,Road 2, Springfield,10,0.5,0.1,10.6,-",
                      "10002," & Format(Now, "yyyy/MM/dd") & ",2,2026/12/02,1,Acme,Road 2, Springfield,4,0.2,0.04,4.24,-"}, Rows("select * from PurchaseReturn"))
        Assert.Equal({"10001", "10002"}, Column(MyProject.Forms.frmPurchaseReturn.dgrdItems, 0))
        ' Each message must match one of the three patterns, and the success message must match in
        ' full.
        Assert.All(Dialogs.Messages, Sub(m) Assert.Matches("Are You Sure To Add Items For Return|Are you Sure TO Save|^Records Added Successfully$", m))
    End Sub

    <Fact>
    Public Sub TheDialogRefusesAReturnedPurchaseAnItemNotInThePurchaseAndMoreThanWasPurchased()
        ' An existing return, 10005, for purchase 1 makes the next number offered 10006 and makes
        ' purchase 1 refused.
        TestDb.Exec("insert into PurchaseReturn values (10005,'2026/12/05',1,'2026/12/01',1,'Acme','Road 2',2,0.1,0.02,2.12,'-')")
        Dim seen As New List(Of String)
        Dialogs.WhenShown(Of frmPurchaseReturnAdd)(
            Sub(f)
                seen.Add(f.txtSalesReturnNo.Text)
                Raise(f.txtSalesNo, "OnClick")
                ' Row 0 is purchase 1, which is refused, so the vendor box stays empty. Row 1 is
                ' purchase 2, which fills the vendor box.
                ClickRow(f.dgrdSelectPurchase, 0)
                seen.Add(f.txtVendorName.Text)
                ClickRow(f.dgrdSelectPurchase, 1)
                seen.Add(f.txtVendorName.Text)
                ' Item 2 is not in purchase 2, so it is not found. Item 1 is found, with 10
                ' purchased.
                f.txtItemNo.Text = "2"
                f.btnSearch.PerformClick()
                f.txtItemNo.Text = "1"
                f.btnSearch.PerformClick()
                ' Typing 11 exceeds the 10 purchased, so the quantity box is cleared.
                f.txtReturnQty.Text = "11"
                seen.Add(f.txtReturnQty.Text)
                ' Cancelling leaves stock unchanged and writes no return items.
                f.btnCancel.PerformClick()
            End Sub)
        MyProject.Forms.frmPurchaseReturn.btnAddNew.PerformClick()

        Assert.Equal({"10006", "", "Acme", ""}, seen)
        ' Only the first three messages are checked.
        Assert.Equal({"The Selected Purchase No. Exists In Purchase Return", "No Matching Record Found!", "Exceeding Purchased Qty."}, Dialogs.Messages.Take(3))
        Assert.Equal({"20", "8"}, Rows("select QtyAvailable from Items"))
        Assert.Empty(Rows("select * from PurchaseReturnItem"))
    End Sub

    Private Shared Sub InsertTwoReturns()
        TestDb.Exec("insert into PurchaseReturn values (10001,'2026/12/05',1,'2026/12/01',1,'Acme','Road 2',6,0.3,0.06,6.36,'-')")
        TestDb.Exec("insert into PurchaseReturn values (10002,'2026/12/06',2,'2026/12/02',1,'Acme','Road 2',4,0.2,0.04,4.24,'-')")
        TestDb.Exec("insert into PurchaseReturnItem values (10001,1,'Aspirin',3,2,6)")
        TestDb.Exec("insert into PurchaseReturnItem values (10002,1,'Aspirin',2,2,4)")
        ' The list was loaded by the constructor before these rows existed, so its table is
        ' refilled to show them.
        MyProject.Forms.frmPurchaseReturn.PurchaseReturnTableAdapter.Fill(MyProject.Forms.frmPurchaseReturn.PharmacyDataSet.PurchaseReturn)
    End Sub

    <Fact>
    Public Sub TheListSearchesShowsAllAndSavesAReturnEditedOnDoubleClick()
        InsertTwoReturns()
        Dim list = MyProject.Forms.frmPurchaseReturn
        Search(list.txtItemNo, "10002")
        Assert.Equal({"10002"}, Column(list.dgrdItems, 0))
        list.btnShowAll.PerformClick()
        Assert.Equal({"10001", "10002"}, Column(list.dgrdItems, 0))
        Search(list.txtName, "1")
        Assert.Equal({"10001"}, Column(list.dgrdItems, 0))

        Dim vendor As String = Nothing
        Dialogs.WhenShown(Of frmPurchaseReturnEdit)(
            Sub(f)
                vendor = f.txtVendorName.Text
                f.txtAdditionalNotes.Text = "Damaged"
                f.btnSave.PerformClick()
            End Sub)
        ' No row is clicked first; the double-click edits the one row left by the search.
        Raise(list.dgrdItems, "OnDoubleClick")
        Assert.Equal("Acme", vendor)
        ' Only the notes change; every other column keeps its inserted value.
        Assert.Equal("10001,2026/12/05,1,2026/12/01,1,Acme,Road 2,6,0.3,0.06,6.36,Damaged", Rows("select * from PurchaseReturn")(0))
        Assert.Equal("Records Updated Successfully", Dialogs.Messages.Last())
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndPrintAllOrSelectedShowTheReturnsInTheViewer()
        InsertTwoReturns()
        Dim list = MyProject.Forms.frmPurchaseReturn
        ' No row is selected yet, so Delete only asks for a selection.
        list.btnDelete.PerformClick()
        Assert.Equal("Please Select A Record First", Dialogs.Messages.Last())
        ClickRow(list.dgrdItems, 0)

        ' The selected report opens as a child of the main form, and both of its grids show only
        ' the selected return.
        list.PrintSelectedToolStripMenuItem.PerformClick()
        Dim viewer = MyProject.Forms.frmReportsViewerPurchaseReturn
        Assert.Same(MyProject.Forms.frmMain, viewer.MdiParent)
        Dim grids = viewer.CrystalReportViewer1.Controls.OfType(Of DataGridView)().ToArray()
        Assert.StartsWith("My Pharmacy", viewer.CrystalReportViewer1.Controls.OfType(Of Label)().First().Text)
        Assert.Equal({"10001"}, Column(grids(0), 0))
        Assert.Equal({"10001"}, Column(grids(1), 0))
        list.PrintAllToolStripMenuItem.PerformClick()
        Dim all = MyProject.Forms.frmReportsViewerPurchaseReturnAll.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single()
        Assert.Equal({"10001", "10002"}, Column(all, 0))

        ' Answering No cancels the delete. Answering Yes on the next press removes the return.
        Dialogs.Answer = DialogResult.No
        list.btnDelete.PerformClick()
        Assert.Equal("Delete Procedure Was Cancelled", Dialogs.Messages.Last())
        Dialogs.Answer = DialogResult.Yes
        list.btnDelete.PerformClick()
        ' The confirmation is second to last because the outcome message follows it.
        Assert.StartsWith("Store Manager, Are You Sure To Delete 10001 Record?", Dialogs.Messages(Dialogs.Messages.Count - 2))
        Assert.Equal({"10002"}, Column(list.dgrdItems, 0))
        Assert.Equal({"10002"}, Rows("select PurchaseReturnNo from PurchaseReturn"))
        ' The deleted return's item rows are removed along with it.
        Assert.Equal({"10002"}, Rows("select PurchaseReturnItemNo from PurchaseReturnItem"))
    End Sub
End Class
