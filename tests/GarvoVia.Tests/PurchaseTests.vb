Imports System.Reflection
Imports Microsoft.Win32

''' <summary>Purchases and purchase orders: adding them with their items, and their lists.</summary>
Public Class PurchaseTests
    Inherits FormsTest

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this seeding runs before every test. In the
    ''' vendor pickers the tests click, Acme is row 0 and Medline is row 1.
    ''' </summary>
    Public Sub New()
        TestDb.Exec("insert into Vendor values (1,'Acme','Road 2','Springfield','State','20002','Country','555-0101')")
        TestDb.Exec("insert into Vendor values (2,'Medline','Road 3','Shelbyville','State','20003','Country','555-0102')")
        ' The stock sums in the first test start from these rows: 10 Aspirin at price 2 and 5
        ' Cough at price 4.
        TestDb.Exec("insert into Items values (1,'Tablet','Acme','Aspirin','B1',2,3,10,20,'','2030/01/01')")
        TestDb.Exec("insert into Items values (2,'Syrup','Acme','Cough','B2',4,6,5,20,'','2030/01/01')")
        ' As after logging in: the main window, whose dashboard names the user and the store.
        MyProject.Forms.frmLogin.txtUserName.Text = "admin"
        MyProject.Forms.frmMain.Show()
        ' Confirmation prompts get Yes unless a test changes this. UseList switches to No for one
        ' delete, to see it cancelled.
        Dialogs.Answer = DialogResult.Yes
    End Sub

    ''' <summary>The first column of each table a report viewer shows.</summary>
    Private Shared Function Shown(ByVal viewer As Form) As String
        ' Grids are searched for one level down, inside the controls the viewer holds rather than
        ' on the form itself.
        Dim grids = viewer.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of DataGridView)())
        ' Each grid's first column is joined with commas, and the grids with "|" in control order.
        ' A one-purchase viewer with a header grid holding 10002 and an item grid with two rows
        ' gives "10002|10002,10002".
        Return String.Join("|", grids.Select(Function(g) String.Join(",", Column(g, 0))))
    End Function

    ''' <summary>
    ''' A list's jobs on its three rows, the third dated as the second: delete the third (first
    ''' cancelled), search by number and by date, Show All, Print All, Print Selected on the second.
    ''' </summary>
    Private Function UseList(ByVal list As Form, ByVal viewerAll As Form, ByVal viewerOne As Form) As String()
        ' The list arrives as a plain Form so that the purchase list and the order list can share
        ' this code. Its controls are therefore read by name, through reflection on the runtime
        ' type, as non-public instance properties; a name that isn't found makes the call fail.
        Dim m = Function(name As String) list.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(list, Nothing)
        Dim grid As DataGridView = m("dgrdItems")
        Dim seen As New List(Of String)
        Dialogs.Messages.Clear()
        ' Row 2 is 10003, and it stays selected through both delete clicks, the first of which is
        ' declined.
        ClickRow(grid, 2)
        Dialogs.Answer = DialogResult.No
        m("btnDelete").PerformClick()
        Dialogs.Answer = DialogResult.Yes
        m("btnDelete").PerformClick()
        ' Messages was cleared above, and each delete adds a prompt and then a result. Items 1 and
        ' 3 are therefore the cancelled result and the deleted result.
        seen.Add(Dialogs.Messages(1) & ", " & Dialogs.Messages(3))
        seen.Add(String.Join(",", Column(grid, 0)))
        ' The number search leaves only 10002 and the date search only 10001. The row 10003, which
        ' shared 10002's date, is gone by now.
        For Each typed In {({"txtItemNo", "10002"}), ({"txtSalesDate", "2026/12/01"})}
            Search(m(typed(0)), typed(1))
            seen.Add(String.Join(",", Column(grid, 0)))
        Next
        ' Show All brings back both remaining rows after the date filter.
        m("btnShowAll").PerformClick()
        seen.Add(String.Join(",", Column(grid, 0)))
        ' Print All runs on the whole list; Print Selected then prints row 1, which is purchase
        ' 10002.
        m("PrintAllToolStripMenuItem").PerformClick()
        ClickRow(grid, 1)
        m("PrintSelectedToolStripMenuItem").PerformClick()
        ' Both viewers are read only after Ui.Pump(200) has run.
        Ui.Pump(200)
        seen.Add(Shown(viewerAll))
        seen.Add(Shown(viewerOne))
        Return seen.ToArray()
    End Function

    ''' <summary>In the open purchase form: picks the item named through the picker and adds qty of it.</summary>
    Private Sub AddItem(ByVal f As GarvoVia.frmPurchaseAdd, ByVal name As String, ByVal qty As String)
        ' The picker's handler must be registered before the click that opens it. It types the
        ' name as a filter and double-clicks row 0, so the name has to match a seeded item.
        Dialogs.WhenShown(Of GarvoVia.frmPurchaseAddSelectItem)(
            Sub(p)
                p.txtItemName.Text = name
                ClickRow(p.dgrdItems, 0, "OnDoubleClick")
            End Sub)
        Raise(f.txtItemNo, "OnClick")
        ' The quantity is entered after the item is picked and before Add.
        f.txtSaleQty.Text = qty
        f.btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub ANewPurchaseRaisesTheStockOfEachItemTotalsAndIsListed()
        Dim list = MyProject.Forms.frmPurchase
        list.Show()
        Dim offered As New List(Of String)
        Dim taxLabel As String = Nothing
        ' First add form: vendor row 1 is Medline. 30 Aspirin at 2 plus 10 Cough at 4 make an
        ' amount of 100, then tax 5 at 5%, additional tax 1, and a total of 106.
        Dialogs.WhenShown(Of GarvoVia.frmPurchaseAdd)(
            Sub(f)
                offered.Add(f.txtSalesNo.Text & " " & f.txtDate.Text)
                Raise(f.txtVendorNo, "OnClick")
                ClickRow(f.dgrd, 1)
                AddItem(f, "Aspirin", "30")
                AddItem(f, "Cough", "10")
                taxLabel = f.lblTax.Text
                offered.Add(f.txtAmount.Text & " " & f.txtTax.Text & " " & f.txtAdditionalTax.Text & " " & f.txtTotalAmount.Text)
                f.btnSave.PerformClick()
            End Sub)
        ' The Add New button opens the first form. The second handler is set up after this click,
        ' ready for the form that Ctrl+N opens below.
        list.btnAddNew.PerformClick()
        ' Second form: vendor row 0 is Acme, and 100 Aspirin at 2 make 200. With tax 10,
        ' additional tax 2 and discount 12, the total is 200 + 10 + 2 - 12 = 200.
        Dialogs.WhenShown(Of GarvoVia.frmPurchaseAdd)(
            Sub(f)
                offered.Add(f.txtSalesNo.Text)
                Raise(f.txtVendorNo, "OnClick")
                ClickRow(f.dgrd, 0)
                AddItem(f, "Aspirin", "100")
                f.txtDiscount.Text = "12"
                f.btnSave.PerformClick()
            End Sub)
        ' Ctrl+N on the list opens the same add form as the button.
        Raise(list, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.N))

        Dim today As String = Format(Now, "yyyy/MM/dd")
        ' On an empty Purchase table the numbers start at 10001 and rise by one. The date field
        ' shows today as yyyy/MM/dd.
        Assert.Equal({"10001 " & today, "100 5 1 106", "10002"}, offered)
        Assert.Equal("Tax @ 5%", taxLabel)
        Dim purchases = TestDb.Query("select PurchaseNo, PurchaseDate, Vendor, VendorName, Address, Amount, Tax, AdditionalTax, Discount, TotalAmount from Purchase")
        ' The saved address joins the vendor's address and city with ", ", as in "Road 3,
        ' Shelbyville".
        Assert.Equal({"10001", today, "2", "Medline", "Road 3, Shelbyville", "100", "5", "1", "0", "106"}, purchases.Rows(0).ItemArray.Select(Function(v) Convert.ToString(v)))
        ' The discount is stored, yet the saved total of 200 already has it taken off.
        Assert.Equal({"10002", today, "1", "Acme", "Road 2, Springfield", "200", "10", "2", "12", "200"}, purchases.Rows(1).ItemArray.Select(Function(v) Convert.ToString(v)))
        ' Each item row keeps the purchase number, item, quantity, price and amount; for example,
        ' 30 × 2.0 = 60.0.
        Assert.Equal({"10001 1 30 2.0 60.0", "10001 2 10 4.0 40.0", "10002 1 100 2.0 200.0"}, Rows("select ItemPurchaseNo || ' ' || ItemNo || ' ' || Qty || ' ' || Price || ' ' || ItemAmount from PurchaseItem"))
        ' Stock grows by every purchased quantity. Aspirin: 10 + 30 + 100 = 140, valued 140 × 2 =
        ' 280. Cough: 5 + 10 = 15, valued 15 × 4 = 60.
        Assert.Equal({"140 280.0", "15 60.0"}, Rows("select QtyAvailable || ' ' || StockValue from Items order by ItemNo"))
        Assert.Equal({"10001", "10002"}, Column(list.dgrdItems, 0))
    End Sub

    <Fact>
    Public Sub AnUnregisteredCopyHoldingFivePurchasesGetsTheTrialAndActivationInstead()
        ' The Software\AppSecurity key is removed first; False means no error if it is already
        ' absent.
        Registry.LocalMachine.DeleteSubKeyTree("Software\AppSecurity", False)
        ' Five purchases, 10001 to 10005. The sales test shows that four rows still let the add
        ' form open.
        For n = 10001 To 10005
            TestDb.Exec("insert into Purchase values (?,'2026/12/01',1,'Acme','Road 2',100,5,1,0,106)", n)
        Next
        Dim list = MyProject.Forms.frmPurchase
        list.Show()
        Dim opened As New List(Of String)
        ' There are registrations for two opening attempts, the button and then Ctrl+N.
        ' frmPurchaseAdd is registered too, so if it opened it would be recorded and fail the
        ' assertion.
        For i = 1 To 2
            CloseWhenShown(Of GarvoVia.frmTrial)(opened)
            CloseWhenShown(Of GarvoVia.frmActivate)(opened)
            CloseWhenShown(Of GarvoVia.frmPurchaseAdd)(opened)
        Next
        list.btnAddNew.PerformClick()
        Raise(list, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.N))
        ' Both attempts show the trial form and then the activation form, and the add form never
        ' appears.
        Assert.Equal({"frmTrial", "frmActivate", "frmTrial", "frmActivate"}, opened)
    End Sub

    <Fact>
    Public Sub ANewPurchaseOrderIsSavedWithItsItems()
        Dim list = MyProject.Forms.frmPurchaseOrder
        list.Show()
        Dim seen As New List(Of String)
        ' Per order: the vendor's row, then each item's row and quantity.
        For Each order In {({1, 0, 50, 1, 20}), ({0, 1, 5})}
            Dim o = order
            Dialogs.WhenShown(Of GarvoVia.frmPurchaseOrderAdd)(
                Sub(f)
                    seen.Add(f.txtSalesNo.Text & " " & f.txtDate.Text)
                    Raise(f.txtVendorNo, "OnClick")
                    ClickRow(f.dgrd, o(0))
                    ' Step 2 walks the pairs, so the array length must be odd.
                    For i = 1 To o.Length - 1 Step 2
                        Raise(f.txtItemNo, "OnClick")
                        ClickRow(f.dgrdSelectItems, o(i))
                        ' The name and stock shown for the picked item are recorded before its
                        ' quantity is entered.
                        seen.Add(f.txtMedicineName.Text & " " & f.txtQtyInStock.Text)
                        f.txtSaleQty.Text = o(i + 1)
                        f.btnAdd.PerformClick()
                    Next
                    ' Only the first order gets a description; the second is saved with "-" in its
                    ' place.
                    If o(0) = 1 Then f.txtDescription.Text = "Monthly"
                    f.btnSave.PerformClick()
                End Sub)
            list.btnAddNew.PerformClick()
        Next

        Dim today As String = Format(Now, "yyyy/MM/dd")
        ' Cough still reads 5 in stock on the second order, after the first ordered 20, so saving
        ' an order leaves stock unchanged.
        Assert.Equal({"10001 " & today, "Aspirin 10", "Cough 5", "10002 " & today, "Cough 5"}, seen)
        Assert.Equal({"10001 " & today & " 2 Medline Road 3, Shelbyville Monthly", "10002 " & today & " 1 Acme Road 2, Springfield -"}, Rows("select OrderNo || ' ' || Date || ' ' || VendorNo || ' ' || VendorName || ' ' || Address || ' ' || Description from PurchaseOrder"))
        Assert.Equal({"10001 1 Aspirin 50", "10001 2 Cough 20", "10002 2 Cough 5"}, Rows("select ItemOrderNo || ' ' || ItemNo || ' ' || ItemName || ' ' || Qty from PurchaseOrderItem"))
        Assert.Equal({"10001", "10002"}, Column(list.dgrdItems, 0))
    End Sub

    <Fact>
    Public Sub ThePurchaseListEditsDeletesSearchesAndPrints()
        For Each p In {({10001, "2026/12/01", 1}), ({10002, "2026/12/02", 2}), ({10003, "2026/12/02", 1})}
            ' Each p binds the purchase number, date and vendor number to the placeholders in that
            ' order, and the vendor's name and address are copied in. Every purchase holds 50
            ' Aspirin at 2 and 25 Cough at 4, which is 200 with total 212.
            TestDb.Exec("insert into Purchase select ?,?,VendorNo,VendorName,Address,200,10,2,0,212 from Vendor where VendorNo=?", p)
            TestDb.Exec("insert into PurchaseItem values (?,1,'Aspirin',50,2,100)", p(0))
            TestDb.Exec("insert into PurchaseItem values (?,2,'Cough',25,4,100)", p(0))
        Next
        Dim list = MyProject.Forms.frmPurchase
        list.Show()
        Dim fields As String = Nothing
        Dialogs.WhenShown(Of GarvoVia.frmPurchaseEdit)(
            Sub(f)
                fields = String.Join(" ", f.txtSalesNo.Text, f.txtDate.Text, f.txtVendorNo.Text, f.txtVendorName.Text, f.txtAddress.Text, f.txtAmount.Text, f.txtTax.Text, f.txtAdditionalTax.Text, f.txtDiscount.Text, f.txtTotalAmount.Text)
                f.txtDiscount.Text = "12"
                f.txtTotalAmount.Text = "200"
                f.btnSave.PerformClick()
            End Sub)
        ' Double-clicking row 1 edits 10002. Its address shows without the city because the seed
        ' copied only Vendor.Address.
        ClickRow(list.dgrdItems, 1, "OnDoubleClick")
        Assert.Equal("10002 2026/12/02 2 Medline Road 3 200 10 2 0 212", fields)
        ' The total saved is the 200 typed in, and both values come back as reals.
        Assert.Equal("12.0 200.0", CStr(TestDb.Query("select Discount || ' ' || TotalAmount from Purchase where PurchaseNo=10002").Rows(0)(0)))
        ' Column 9 of the list is the total, and it shows the saved value after the edit.
        Assert.Equal("200", Convert.ToString(list.dgrdItems.Item(9, 1).Value))

        ' In the last two strings, Print All lists 10001 and 10002, and the selected print shows
        ' 10002's header and its two item rows.
        Assert.Equal({"Delete Procedure Was Cancelled, The Record has Been Deleted Successfully", "10001,10002", "10002", "10001", "10001,10002",
                      "10001,10002", "10002|10002,10002"}, UseList(list, MyProject.Forms.frmReportsViewerPurchaseAll, MyProject.Forms.frmReportsViewerPurchase))
        ' Deleting purchase 10003 also removed its item rows.
        Assert.Equal(0, TestDb.Query("select * from PurchaseItem where ItemPurchaseNo=10003").Rows.Count)
    End Sub

    <Fact>
    Public Sub ThePurchaseOrderListEditsDeletesSearchesAndPrints()
        For Each p In {({10001, "2026/12/01", 1}), ({10002, "2026/12/02", 2}), ({10003, "2026/12/02", 1})}
            ' The same three-row layout as the purchase list, each order described as "Weekly"
            ' with 50 Aspirin and 25 Cough.
            TestDb.Exec("insert into PurchaseOrder select ?,?,VendorNo,VendorName,Address,'Weekly' from Vendor where VendorNo=?", p)
            TestDb.Exec("insert into PurchaseOrderItem values (?,1,'Aspirin',50)", p(0))
            TestDb.Exec("insert into PurchaseOrderItem values (?,2,'Cough',25)", p(0))
        Next
        Dim list = MyProject.Forms.frmPurchaseOrder
        list.Show()
        Dim fields As String = Nothing
        Dialogs.WhenShown(Of GarvoVia.frmPurchaseOrderEdit)(
            Sub(f)
                fields = String.Join(" ", f.txtSalesNo.Text, f.txtDate.Text, f.txtVendorNo.Text, f.txtVendorName.Text, f.txtAddress.Text, f.txtDescription.Text)
                f.txtDescription.Text = "Urgent"
                f.btnSave.PerformClick()
            End Sub)
        ClickRow(list.dgrdItems, 1, "OnDoubleClick")
        Assert.Equal("10002 2026/12/02 2 Medline Road 3 Weekly", fields)
        Assert.Equal("Urgent", CStr(TestDb.Query("select Description from PurchaseOrder where OrderNo=10002").Rows(0)(0)))
        ' Column 5 of the order list is the description, and it shows the edit.
        Assert.Equal("Urgent", Convert.ToString(list.dgrdItems.Item(5, 1).Value))

        Assert.Equal({"Delete Procedure Was Cancelled, The Record has Been Deleted Successfully", "10001,10002", "10002", "10001", "10001,10002",
                      "10001,10002", "10002|10002,10002"}, UseList(list, MyProject.Forms.frmReportsViewerPurchaseOrderAll, MyProject.Forms.frmReportsViewerPurchaseOrder))
        ' Deleting order 10003 also removed its item rows.
        Assert.Equal(0, TestDb.Query("select * from PurchaseOrderItem where ItemOrderNo=10003").Rows.Count)
    End Sub
End Class
