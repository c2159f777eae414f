Imports GarvoVia
Imports Microsoft.Win32

''' <summary>Sales and sales returns: the add forms, the lists with their edit dialogs, and the rules under them.</summary>
Public Class SalesTests
    Inherits FormsTest

    ''' <summary>
    ''' Every test starts logged in, with one customer type and two items. Aspirin has 50 in stock
    ''' and Cough 5. The sums below show Aspirin sells at 3 and Cough at 10, while stock is valued
    ''' at 2 and 4.
    ''' </summary>
    Public Sub New()
        LogIn()
        TestDb.Exec("insert into CustomerTypes values ('Retail','')")
        TestDb.Exec("insert into Items values (1,'Tablet','Acme','Aspirin','B1',2,3,50,100,'','2099/01/01')")
        TestDb.Exec("insert into Items values (2,'Syrup','Acme','Cough','B2',4,10,5,20,'','2099/01/01')")
    End Sub

    ''' <summary>
    ''' Makes current the first row whose cell in that column reads the value, then raises the
    ''' handler on the grid. First throws if no row matches.
    ''' </summary>
    Private Shared Sub Choose(ByVal grid As DataGridView, ByVal column As Integer, ByVal value As String, ByVal handler As String)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value) = value).Cells(column)
        Raise(grid, handler)
    End Sub

    ''' <summary>Picks an item through the picker on the open add form and adds qty of it.</summary>
    Private Sub AddItem(ByVal f As frmSalesAdd, ByVal itemNo As String, ByVal qty As String)
        ' The picker's handler is registered before the click on txtItemNo that opens it, and it
        ' picks by item number.
        Dialogs.WhenShown(Of frmSalesAddSelectItem)(Sub(p) Choose(p.dgrdItems, 0, itemNo, "OnDoubleClick"))
        Raise(f.txtItemNo, "OnClick")
        f.txtSaleQty.Text = qty
        f.btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub AnItemPastItsExpiryDateIsNotOfferedForSale()
        ' This item's expiry date lies in the past, unlike the 2099 dates of the others.
        TestDb.Exec("insert into Items values (3,'Tablet','Acme','Old','B3',2,3,50,100,'','2026/9/1')")
        Dialogs.Answer = DialogResult.Yes
        Dim sales = MyProject.Forms.frmSales
        sales.Show()
        Dim picked As String = Nothing
        Dialogs.WhenShown(Of frmSalesAdd)(
            Sub(f)
                Dialogs.WhenShown(Of frmSalesAddSelectItem)(
                    Sub(p)
                        ' Finally closes the picker even when Choose throws, for example if item 3
                        ' is not listed.
                        Try
                            Choose(p.dgrdItems, 0, "3", "OnDoubleClick")
                        Finally
                            p.Close()
                        End Try
                    End Sub)
                Raise(f.txtItemNo, "OnClick")
                picked = f.txtItemNo.Text
                f.Close()
            End Sub)
        sales.btnAddNew.PerformClick()

        ' The expired pick is refused with this message, and the item number box stays empty.
        Assert.Contains("The Selected Medicine Expired! Please Check Stock", Dialogs.Messages)
        Assert.Equal("", picked)
    End Sub

    <Fact>
    Public Sub ANewSaleTakesItsItemsFromStockAndSavesWithTheStoresTaxes()
        Dialogs.Answer = DialogResult.Yes
        Dim sales = MyProject.Forms.frmSales
        sales.Show()
        Dim offered As New List(Of String), refused As String = Nothing, shown As New List(Of String)
        Dialogs.WhenShown(Of frmSalesAdd)(
            Sub(f)
                ' SoldBy reads "Store Manager", the same name the delete prompt uses.
                offered.Add(f.txtSalesNo.Text & " " & f.txtDate.Text & " " & f.txtSoldBy.Text)
                f.txtCustomerNo.Text = "7"
                f.txtCustomerName.Text = "Ann"
                f.txtAddress.Text = "Road 1"
                ' 51 is one more than the 50 Aspirin in stock, so Add is refused and the quantity
                ' is cleared. The item stays picked, so only the quantity is typed again.
                AddItem(f, "1", "51")
                refused = f.txtSaleQty.Text
                f.txtSaleQty.Text = "10"
                f.btnAdd.PerformClick()
                AddItem(f, "2", "2")
                shown.AddRange(Column(f.dgrdItems, 1))
                ' 10 × 3 + 2 × 10 = 50, tax 2.5 at 5%, additional tax 0.5 at 1%, total 53. The
                ' discount of 2 makes the saved total 51.
                shown.Add(f.txtAmount.Text & " " & f.txtTax.Text & " " & f.txtAdditionalTax.Text & " " & f.txtTotalAmount.Text)
                f.txtDiscount.Text = "2"
                f.btnSave.PerformClick()
            End Sub)
        sales.btnAddNew.PerformClick()
        Dialogs.WhenShown(Of frmSalesAdd)(
            Sub(f)
                offered.Add(f.txtSalesNo.Text)
                f.txtCustomerNo.Text = "8"
                ' The second sale has no customer name: 5 Aspirin at 3 = 15, saved as 15 + 0.75 +
                ' 0.15 = 15.9.
                AddItem(f, "1", "5")
                f.btnSave.PerformClick()
            End Sub)
        Raise(sales, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.N))

        ' Sale numbers start at 10001 on an empty Sales table. Only the first form's date and
        ' seller are recorded.
        Assert.Equal({"10001 " & Format(Now, "yyyy/MM/dd") & " Store Manager", "10002"}, offered)
        Assert.Contains("Sale Qty Cannot Be More Than Current Stock Level", Dialogs.Messages)
        Assert.Equal("", refused)
        Assert.Equal({"Aspirin", "Cough", "50 2.5 0.5 53"}, shown)
        ' Stock falls by each sold quantity: 50 - 10 - 5 = 35 and 5 - 2 = 3.
        Assert.Equal({"35", "3"}, Rows("select QtyAvailable from Items order by ItemNo"))
        ' Stock is valued at the lower price, not the sale price: 35 × 2 = 70 and 3 × 4 = 12.
        Assert.Equal({"70", "12"}, Rows("select StockValue from Items order by ItemNo"))
        Assert.Equal({"10001 1 10", "10001 2 2", "10002 1 5"}, TestDb.Query("select * from SalesItem").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r(4)))
        ' The fields read are number, customer type, customer number, customer name, then amount,
        ' tax, additional tax, discount and total. The empty name gives the double space, and
        ' Retail is the only type seeded.
        Assert.Equal({"10001 Retail 7 Ann 50 2.5 0.5 2 51", "10002 Retail 8  15 0.75 0.15 0 15.9"}, TestDb.Query("select * from Sales order by SalesNo").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r(0), r(2), r(3), r(4), r(7), r(8), r(9), r(10), r(11))))
        Assert.Equal({"10001", "10002"}, Column(sales.dgrdItems, 0))
    End Sub

    <Fact>
    Public Sub AnUnregisteredCopyHoldingFiveSalesGetsTheTrialAndActivationInsteadOfANewSale()
        Registry.LocalMachine.DeleteSubKeyTree("Software\AppSecurity", False)
        ' Four sales, 10001 to 10004, still let the add form open with the next number, 10005.
        For n = 1 To 4
            TestDb.Exec("insert into Sales values (?,'2026/12/01','Retail',7,'Ann','Road 1','admin',10,0.5,0.1,0,10)", 10000 + n)
        Next
        Dim sales = MyProject.Forms.frmSales
        sales.Show()
        Dim opened As New List(Of String)
        CloseWhenShown(Of frmSalesAdd)(opened)
        sales.btnAddNew.PerformClick()
        Assert.Equal({"frmSalesAdd"}, opened)
        Assert.Equal("10005", MyProject.Forms.frmSalesAdd.txtSalesNo.Text)

        ' A fifth row makes the same button show the trial and activation forms instead of the add
        ' form.
        TestDb.Exec("insert into Sales values (10005,'2026/12/01','Retail',7,'Ann','Road 1','admin',10,0.5,0.1,0,10)")
        opened.Clear()
        CloseWhenShown(Of frmTrial)(opened)
        CloseWhenShown(Of frmActivate)(opened)
        sales.btnAddNew.PerformClick()
        Assert.Equal({"frmTrial", "frmActivate"}, opened)
    End Sub

    Private Shared Function Report(ByVal viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer, ByVal table As String, ByVal name As String) As String()
        ' The viewer must be visible. The grid is then chosen by the name of its DataTable, and
        ' Single fails unless exactly one grid matches.
        Assert.True(viewer.Visible)
        Return Column(viewer.Controls.OfType(Of DataGridView)().Single(Function(g) DirectCast(g.DataSource, DataTable).TableName = table), name)
    End Function

    <Fact>
    Public Sub TheSalesListSearchesEditsPrintsAndDeletes()
        SeedSales()
        Dialogs.Answer = DialogResult.Yes
        Dim sales = MyProject.Forms.frmSales
        sales.Show()
        Dim grid = sales.dgrdItems
        Dim editing As String = Nothing
        Dialogs.WhenShown(Of frmSalesEdit)(
            Sub(f)
                editing = f.txtSalesNo.Text & " " & f.txtCustomerName.Text & " " & f.txtTotalAmount.Text
                f.txtCustomerName.Text = "Anne"
                f.txtDiscount.Text = "1"
                f.txtTotalAmount.Text = "30"
                f.btnSave.PerformClick()
            End Sub)
        Choose(grid, 0, "10001", "OnDoubleClick")
        Assert.Equal("10001 Ann 31", editing)
        ' The saved total is the 30 typed in, and the discount of 1 is stored beside it.
        Assert.Equal("10001 Anne 1 30", String.Join(" ", TestDb.Query("select SalesNo, CustomerName, Discount, TotalAmount from Sales where SalesNo=10001").Rows(0).ItemArray))
        ' Column 3 of the list is the customer name, and it shows the edit.
        Assert.Equal({"Anne", "Bob"}, Column(grid, 3))

        Dim found As New List(Of String)
        ' Each box is given a value that only sale 10002's row holds. Setting Text alone, without
        ' Search, narrows the grid to that row. Earlier boxes keep their text as the next one is
        ' filled.
        For Each typed In {sales.txtItemNo, sales.txtSalesDate, sales.ToolStripTextBox2, sales.ToolStripTextBox3, sales.ToolStripTextBox4}.Zip({"10002", "2026/12/02", "8", "Bob", "Road 2"}, Function(box, text) Tuple.Create(box, text))
            typed.Item1.Text = typed.Item2
            found.Add(String.Join(",", Column(grid, 0)))
        Next
        ' The Search helper then finds 10001 by its number.
        Search(sales.txtItemNo, "10001")
        found.Add(String.Join(",", Column(grid, 0)))
        sales.btnShowAll.PerformClick()
        found.Add(String.Join(",", Column(grid, 0)))
        Assert.Equal({"10002", "10002", "10002", "10002", "10002", "10001", "10001,10002"}, found)

        sales.PrintAllToolStripMenuItem.PerformClick()
        Assert.Equal({"10001", "10002"}, Report(MyProject.Forms.frmReportsViewerSalesAll.CrystalReportViewer1, "Sales", "SalesNo"))
        ' This click makes 10002 current for Print Selected, and it stays current for the deletes
        ' below.
        Choose(grid, 0, "10002", "OnClick")
        sales.PrintSelectedToolStripMenuItem.PerformClick()
        Assert.Equal({"10002"}, Report(MyProject.Forms.frmReportsViewerSales.CrystalReportViewer1, "Sales", "SalesNo"))
        Assert.Equal({"Cough"}, Report(MyProject.Forms.frmReportsViewerSales.CrystalReportViewer1, "SalesItem", "MedicineName"))

        ' Declining the prompt leaves both sales in place.
        Dialogs.Answer = DialogResult.No
        sales.btnDelete.PerformClick()
        Assert.Equal(2, TestDb.Query("select * from Sales").Rows.Count)
        Dialogs.Answer = DialogResult.Yes
        sales.btnDelete.PerformClick()
        ' Accepting deletes 10002, the current row, together with its SalesItem row.
        Assert.Contains(Dialogs.Messages, Function(m) m.StartsWith("Store Manager, Are You Sure To Delete"))
        Assert.Equal({"10001"}, Rows("select SalesNo from Sales"))
        Assert.Equal({"10001"}, Rows("select ItemSalesNo from SalesItem"))
    End Sub

    Private Shared Sub SeedSales()
        TestDb.Exec("insert into Sales values (10001,'2026/12/01','Retail',7,'Ann','Road 1','admin',30,1.5,0.3,0,31)")
        TestDb.Exec("insert into Sales values (10002,'2026/12/02','Retail',8,'Bob','Road 2','admin',20,1,0.2,0,21)")
        TestDb.Exec("insert into SalesItem values (10001,1,'Acme','Aspirin',10,3,30)")
        TestDb.Exec("insert into SalesItem values (10002,2,'Acme','Cough',2,10,20)")
    End Sub

    <Fact>
    Public Sub ASalesReturnPutsItsItemsBackInStockAndASaleTakesOnlyOneReturn()
        SeedSales()
        Dialogs.Answer = DialogResult.Yes
        Dim returns = MyProject.Forms.frmSalesReturn
        returns.Show()
        Dim shown As New List(Of String)
        ' Each call registers the add form's handler and then clicks Add New, so the handler is in
        ' place before the form opens.
        Dim returnOf =
            Sub(salesNo As String, itemNo As String, qty As String)
                Dialogs.WhenShown(Of frmSalesReturnAdd)(
                    Sub(f)
                        shown.Add(f.txtSalesReturnNo.Text & " " & f.txtDate.Text)
                        Raise(f.txtSalesNo, "OnClick")
                        ' The sale is chosen by number in the form's own grid. An empty customer
                        ' name afterwards means the sale was refused.
                        Choose(f.dgrdSelectSales, 0, salesNo, "OnClick")
                        shown.Add(f.txtCustomerName.Text)
                        ' A refused sale is cancelled, so no return is saved for it.
                        If f.txtCustomerName.Text = "" Then
                            f.btnCancel.PerformClick()
                            Return
                        End If
                        f.txtItemNo.Text = itemNo
                        ' Item 1 is found with the search button and item 2 by pressing Enter in
                        ' the box, so both paths run.
                        If itemNo = "1" Then f.btnSearch.PerformClick() Else Raise(f.txtItemNo, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                        ' 11 is more than either sale sold (10 Aspirin, 2 Cough), so each
                        ' completed return first raises "Exceeding Sold Qty.". That is why the
                        ' message appears twice.
                        f.txtReturnQty.Text = "11"
                        f.txtReturnQty.Text = qty
                        f.btnAdd.PerformClick()
                        shown.Add(String.Join(" ", Column(f.dgrdItems, 1).Concat({f.txtAmount.Text, f.txtTax.Text, f.txtAdditionalTax.Text, f.txtTotalAmount.Text})))
                        f.btnSave.PerformClick()
                    End Sub)
                returns.btnAddNew.PerformClick()
            End Sub
        returnOf("10001", "1", "3")
        returnOf("10002", "2", "1")
        ' A second return for sale 10001 is refused with "The Selected Sales No. Exists In Sales
        ' Return", though the form still offered number 10003.
        returnOf("10001", "1", "1")

        Dim today = Format(Now, "yyyy/MM/dd")
        ' Aspirin: 3 × 3 = 9, then 0.45, 0.09 and 9.54. Cough: 1 × 10 = 10, then 0.5, 0.1 and
        ' 10.6.
        Assert.Equal({"10001 " & today, "Ann", "Aspirin 9 0.45 0.09 9.54", "10002 " & today, "Bob", "Cough 10 0.5 0.1 10.6", "10003 " & today, ""}, shown)
        Assert.Equal(2, Dialogs.Messages.Where(Function(m) m = "Exceeding Sold Qty.").Count())
        Assert.Contains("The Selected Sales No. Exists In Sales Return", Dialogs.Messages)
        ' Stock rises by each returned quantity: 50 + 3 = 53 and 5 + 1 = 6. The values equal 53 ×
        ' 3 = 159 and 6 × 10 = 60, each quantity times the sale price.
        Assert.Equal({"53 159", "6 60"}, TestDb.Query("select QtyAvailable, StockValue from Items order by ItemNo").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
        Assert.Equal({"10001 1 3", "10002 2 1"}, TestDb.Query("select * from SalesReturnItem").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r(4)))
        ' The fields are the return number, sales number, customer number, name, the four sums and
        ' the notes. Returns saved with no notes store "-".
        Assert.Equal({"10001 10001 7 Ann 9 0.45 0.09 9.54 -", "10002 10002 8 Bob 10 0.5 0.1 10.6 -"}, TestDb.Query("select * from SalesReturn order by SalesReturnNo").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r(0), r(2), r(4), r(5), r(8), r(9), r(10), r(11), r(12))))
        Assert.Equal({"10001", "10002"}, Column(returns.dgrdItems, 0))
    End Sub

    <Fact>
    Public Sub TheReturnsListSearchesEditsPrintsAndDeletes()
        ' The returns seeded here match what the previous test saved, with notes "-".
        TestDb.Exec("insert into SalesReturn values (10001,'2026/12/03',10001,'2026/12/01',7,'Ann','Road 1','admin',9,0.45,0.09,9.54,'-')")
        TestDb.Exec("insert into SalesReturn values (10002,'2026/12/04',10002,'2026/12/02',8,'Bob','Road 2','admin',10,0.5,0.1,10.6,'-')")
        TestDb.Exec("insert into SalesReturnItem values (10001,1,'Acme','Aspirin',3,3,9)")
        TestDb.Exec("insert into SalesReturnItem values (10002,2,'Acme','Cough',1,10,10)")
        Dialogs.Answer = DialogResult.Yes
        Dim returns = MyProject.Forms.frmSalesReturn
        returns.Show()
        Dim grid = returns.dgrdItems
        Dim editing As String = Nothing
        Dialogs.WhenShown(Of frmSalesReturnEdit)(
            Sub(f)
                editing = String.Join(" ", f.txtSalesReturnNo.Text, f.txtSalesNo.Text, f.txtCustomerName.Text, f.txtAmount.Text, f.txtAdditionalNotes.Text)
                f.txtAdditionalNotes.Text = "Damaged"
                f.btnSave.PerformClick()
            End Sub)
        ' Double-clicking 10001 opens the edit form on that return.
        Choose(grid, 0, "10001", "OnDoubleClick")
        Assert.Equal("10001 10001 Ann 9 -", editing)
        ' Only the edited return's notes change. Column 12 of the list holds the notes.
        Assert.Equal({"Damaged", "-"}, Rows("select Notes from SalesReturn order by SalesReturnNo"))
        Assert.Equal({"Damaged", "-"}, Column(grid, 12))

        Dim found As New List(Of String)
        ' txtItemNo with "10002" leaves only 10002, and txtName with "10001" leaves only 10001.
        For Each typed In {returns.txtItemNo, returns.txtName}.Zip({"10002", "10001"}, Function(box, text) Tuple.Create(box, text))
            Search(typed.Item1, typed.Item2)
            found.Add(String.Join(",", Column(grid, 0)))
        Next
        returns.btnShowAll.PerformClick()
        found.Add(String.Join(",", Column(grid, 0)))
        Assert.Equal({"10002", "10001", "10001,10002"}, found)

        returns.PrintAllToolStripMenuItem.PerformClick()
        Assert.Equal({"10001", "10002"}, Report(MyProject.Forms.frmReportsViewerSalesReturnAll.CrystalReportViewer1, "SalesReturn", "SalesReturnNo"))
        Choose(grid, 0, "10002", "OnClick")
        returns.PrintSelectedToolStripMenuItem.PerformClick()
        Assert.Equal({"10002"}, Report(MyProject.Forms.frmReportsViewerSalesReturn.CrystalReportViewer1, "SalesReturn", "SalesReturnNo"))
        Assert.Equal({"Cough"}, Report(MyProject.Forms.frmReportsViewerSalesReturn.CrystalReportViewer1, "SalesReturnItem", "MedicineName"))

        ' 10002 is searched for before deleting, and it is the return that goes.
        Search(returns.txtItemNo, "10002")
        Dialogs.Answer = DialogResult.No
        returns.btnDelete.PerformClick()
        Assert.Equal(2, TestDb.Query("select * from SalesReturn").Rows.Count)
        Dialogs.Answer = DialogResult.Yes
        returns.btnDelete.PerformClick()
        ' The prompt names the record and breaks its line with vbCr.
        Assert.Contains("Store Manager, Are You Sure To Delete 10002 Record?. " & vbCr & " You Will Not Be Able To Restore It Once The Record is Deleted.", Dialogs.Messages)
        Assert.Equal({"10001"}, Rows("select SalesReturnNo from SalesReturn"))
        Assert.Equal({"10001"}, Rows("select ItemReturnNo from SalesReturnItem"))
        ' After the delete, the grid lists the one remaining return, 10001.
        Assert.Equal({"10001"}, Column(grid, 0))
    End Sub
End Class
