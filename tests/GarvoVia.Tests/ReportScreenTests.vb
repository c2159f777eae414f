Imports CrystalDecisions.Windows.Forms

''' <summary>The report screens: each Show button opens its viewer with the matching rows.</summary>
Public Class ReportScreenTests
    Inherits FormsTest

    ''' <summary>Two of each transaction (2026/12/01 and 2026/12/05), three items; then logs in.</summary>
    Private Shared Sub SeedAndLogIn()
        ' One Exec call runs all these statements, which are joined by semicolons. The rows
        ' numbered 1 fall on 2026/12/01 and carry Acme/Aspirin; the rows numbered 2 fall on
        ' 2026/12/05 and carry Zeta/Cough, so each filter below picks exactly one.
        TestDb.Exec("insert into Sales values (1,'2026/12/01','Retail',101,'Ann','Road 1','admin',100,5,1,0,106),(2,'2026/12/05','Retail',202,'Bob','Hill 2','admin',200,10,2,0,212);" &
                    "insert into SalesItem values (1,1,'Acme','Aspirin',10,10,100),(2,2,'Zeta','Cough',20,10,200);" &
                    "insert into SalesReturn values (1,'2026/12/01',1,'2026/12/01',101,'Ann','Road 1','admin',10,0.5,0.1,10.6,''),(2,'2026/12/05',2,'2026/12/05',202,'Bob','Hill 2','admin',20,1,0.2,21.2,'');" &
                    "insert into SalesReturnItem values (1,1,'Acme','Aspirin',1,10,10),(2,2,'Zeta','Cough',2,10,20);" &
                    "insert into Purchase values (1,'2026/12/01',1,'Medco','Road 3',300,15,3,0,318),(2,'2026/12/05',2,'Pharmax','Road 4',400,20,4,0,424);" &
                    "insert into PurchaseItem values (1,1,'Aspirin',30,10,300),(2,2,'Cough',40,10,400);" &
                    "insert into PurchaseReturn values (1,'2026/12/01',1,'2026/12/01',1,'Medco','Road 3',30,1.5,0.3,31.8,''),(2,'2026/12/05',2,'2026/12/05',2,'Pharmax','Road 4',40,2,0.4,42.4,'');" &
                    "insert into PurchaseReturnItem values (1,1,'Aspirin',3,10,30),(2,2,'Cough',4,10,40);" &
                    "insert into Items values (1,'Tablet','Acme','Aspirin','B1',2,3,10,20,'','2027/01/01'),(2,'Syrup','Zeta','Cough','B2',4,6,5,20,'','2027/01/01'),(3,'Tablet','Acme','Antacid','B3',1,2,50,50,'','2027/01/01');" &
                    "insert into DamageStock values (1,'2026/12/01','Broken','admin'),(2,'2026/12/05','Expired','admin');" &
                    "insert into DamageStockItem values (1,1,'Aspirin',1,'Broken'),(2,2,'Cough',2,'Expired')")
        LogIn()
    End Sub

    ''' <summary>The column's values in the viewer's grid of the table, after checking the store header.</summary>
    Private Shared Function Shown(ByVal viewer As Form, ByVal table As String, ByVal columnName As String) As String
        ' Before reading anything, the viewer must be visible, be an MDI child of the main window,
        ' and carry the store header.
        Assert.True(viewer.Visible)
        Assert.Same(MyProject.Forms.frmMain, viewer.MdiParent)
        Dim report = viewer.Controls.OfType(Of CrystalReportViewer)().Single()
        Assert.StartsWith("My Pharmacy", report.Controls.OfType(Of Label)().First().Text)
        ' Single throws unless exactly one grid's DataTable has this name, so a missing or
        ' duplicated table fails the test.
        Dim grid = report.Controls.OfType(Of DataGridView)().Single(Function(g) DirectCast(g.DataSource, DataTable).TableName = table)
        Return String.Join(",", Column(grid, columnName))
    End Function

    ''' <summary>
    ''' The single date 2026/12/01 matches only the rows numbered 1. The range 2026/12/04 to
    ''' 2026/12/06 holds only 2026/12/05, the rows numbered 2.
    ''' </summary>
    Private Shared Sub Dates(ByVal one As DateTimePicker, ByVal from As DateTimePicker, ByVal [to] As DateTimePicker)
        one.Value = New Date(2026, 12, 1)
        from.Value = New Date(2026, 12, 4)
        [to].Value = New Date(2026, 12, 6)
    End Sub

    <Fact>
    Public Sub SalesReportShowsAllByDateBetweenDatesItemCustomerCompanyRegNoAndAddress()
        SeedAndLogIn()
        Dim f = MyProject.Forms.frmReportsSales
        f.Show()
        Dates(f.dtpdate, f.dtpFrom, f.dtpTo)
        Dim all = MyProject.Forms.frmReportsViewerSalesAll
        ' btnSales lists every sale in the All viewer, with the item rows in a second table.
        f.btnSales.PerformClick()
        Assert.Equal("1,2", Shown(all, "Sales", "SalesNo"))
        Assert.Equal("Aspirin,Cough", Shown(all, "SalesItem", "MedicineName"))
        ' Button 1 uses the single date and button 2 the range.
        f.CloudStartMenuButton1.PerformClick()
        Assert.Equal("1", Shown(all, "Sales", "SalesNo"))
        f.CloudStartMenuButton2.PerformClick()
        Assert.Equal("2", Shown(all, "Sales", "SalesNo"))
        ' Name, registration number and address match on part of the text. "nn" is in Ann, "20" is
        ' in 202 but not 101, and "oad" is in "Road 1" but not "Hill 2".
        f.txtCustomerName.Text = "nn"
        f.CloudStartMenuButton5.PerformClick()
        Assert.Equal("1", Shown(all, "Sales", "SalesNo"))
        f.txtPatientRegNo.Text = "20"
        f.CloudStartMenuButton6.PerformClick()
        Assert.Equal("2", Shown(all, "Sales", "SalesNo"))
        f.txtAddress.Text = "oad"
        f.CloudStartMenuButton8.PerformClick()
        Assert.Equal("1", Shown(all, "Sales", "SalesNo"))
        ' An address that matches nothing leaves the table empty, which Shown returns as "".
        f.txtAddress.Text = "Nowhere"
        f.CloudStartMenuButton8.PerformClick()
        Assert.Equal("", Shown(all, "Sales", "SalesNo"))
        ' The item and manufacturer filters fill a different viewer, read from its SalesItem
        ' table. "Cou" finds Cough, and "Ac" finds Acme's Aspirin.
        Dim byItem = MyProject.Forms.frmReportsViewerSalesByItem
        f.txtItemName.Text = "Cou"
        f.CloudStartMenuButton3.PerformClick()
        Assert.Equal("Cough", Shown(byItem, "SalesItem", "MedicineName"))
        f.txtManufacturer.Text = "Ac"
        f.CloudStartMenuButton4.PerformClick()
        Assert.Equal("Aspirin", Shown(byItem, "SalesItem", "MedicineName"))
        ' None of the filters above raised a message.
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub SalesReturnReportShowsAllByDateBetweenDatesItemAndCustomer()
        SeedAndLogIn()
        Dim f = MyProject.Forms.frmReportsSalesReturn
        f.Show()
        Dates(f.dtpdate, f.dtpFrom, f.dtpTo)
        Dim all = MyProject.Forms.frmReportsViewerSalesReturnAll
        f.btnSales.PerformClick()
        Assert.Equal("1,2", Shown(all, "SalesReturn", "SalesReturnNo"))
        f.CloudStartMenuButton1.PerformClick()
        Assert.Equal("1", Shown(all, "SalesReturn", "SalesReturnNo"))
        f.CloudStartMenuButton2.PerformClick()
        Assert.Equal("2", Shown(all, "SalesReturn", "SalesReturnNo"))
        ' "An" is in Ann but not Bob.
        f.txtCustomerName.Text = "An"
        f.CloudStartMenuButton5.PerformClick()
        Assert.Equal("1", Shown(all, "SalesReturn", "SalesReturnNo"))
        f.txtItemName.Text = "Cou"
        f.CloudStartMenuButton3.PerformClick()
        Assert.Equal("Cough", Shown(MyProject.Forms.frmReportsViewerSalesReturnByItem, "SalesReturnItem", "MedicineName"))
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub PurchaseReportShowsAllByDateBetweenDatesItemAndVendor()
        SeedAndLogIn()
        Dim f = MyProject.Forms.frmReportsPurchase
        f.Show()
        Dates(f.dtpdate, f.dtpFrom, f.dtpTo)
        Dim all = MyProject.Forms.frmReportsViewerPurchaseAll
        f.btnSales.PerformClick()
        Assert.Equal("1,2", Shown(all, "Purchase", "PurchaseNo"))
        f.CloudStartMenuButton1.PerformClick()
        Assert.Equal("1", Shown(all, "Purchase", "PurchaseNo"))
        f.CloudStartMenuButton2.PerformClick()
        Assert.Equal("2", Shown(all, "Purchase", "PurchaseNo"))
        ' "Med" matches the vendor Medco but not Pharmax.
        f.txtCustomerName.Text = "Med"
        f.CloudStartMenuButton5.PerformClick()
        Assert.Equal("1", Shown(all, "Purchase", "PurchaseNo"))
        f.txtItemName.Text = "Cou"
        f.CloudStartMenuButton3.PerformClick()
        Assert.Equal("Cough", Shown(MyProject.Forms.frmReportsViewerPurchaseByItem, "PurchaseItem", "MedicineName"))
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub PurchaseReturnReportShowsAllByDateBetweenDatesItemAndVendor()
        SeedAndLogIn()
        Dim f = MyProject.Forms.frmReportsPurchaseReturn
        f.Show()
        Dates(f.dtpdate, f.dtpFrom, f.dtpTo)
        Dim all = MyProject.Forms.frmReportsViewerPurchaseReturnAll
        f.btnSales.PerformClick()
        Assert.Equal("1,2", Shown(all, "PurchaseReturn", "PurchaseReturnNo"))
        f.CloudStartMenuButton1.PerformClick()
        Assert.Equal("1", Shown(all, "PurchaseReturn", "PurchaseReturnNo"))
        f.CloudStartMenuButton2.PerformClick()
        Assert.Equal("2", Shown(all, "PurchaseReturn", "PurchaseReturnNo"))
        f.txtCustomerName.Text = "Med"
        f.CloudStartMenuButton5.PerformClick()
        Assert.Equal("1", Shown(all, "PurchaseReturn", "PurchaseReturnNo"))
        f.txtItemName.Text = "Cou"
        f.CloudStartMenuButton3.PerformClick()
        Assert.Equal("Cough", Shown(MyProject.Forms.frmReportsViewerPurchaseReturnByItem, "PurchaseReturnItem", "MedicineName"))
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ItemReportShowsAllStockByItemAndByCompany()
        SeedAndLogIn()
        Dim f = MyProject.Forms.frmReportsItem
        f.Show()
        Dim all = MyProject.Forms.frmReportsViewerItemsAll
        f.btnSales.PerformClick()
        ' All three items appear in seed order. "Ac" then matches both Acme items, Aspirin and
        ' Antacid.
        Assert.Equal("Aspirin,Cough,Antacid", Shown(all, "Items", "MedicineName"))
        f.txtItemName.Text = "Cou"
        f.CloudStartMenuButton3.PerformClick()
        Assert.Equal("Cough", Shown(all, "Items", "MedicineName"))
        f.txtManufacturer.Text = "Ac"
        f.CloudStartMenuButton4.PerformClick()
        Assert.Equal("Aspirin,Antacid", Shown(all, "Items", "MedicineName"))
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub DamageStockReportShowsAllByDateBetweenDatesAndItem()
        SeedAndLogIn()
        Dim f = MyProject.Forms.frmReportsDamageStock
        f.Show()
        Dates(f.dtpdate, f.dtpFrom, f.dtpTo)
        Dim all = MyProject.Forms.frmReportsViewerDamageStockAll
        f.btnSales.PerformClick()
        Assert.Equal("1,2", Shown(all, "DamageStock", "AdjustmentId"))
        f.CloudStartMenuButton1.PerformClick()
        Assert.Equal("1", Shown(all, "DamageStock", "AdjustmentId"))
        f.CloudStartMenuButton2.PerformClick()
        Assert.Equal("2", Shown(all, "DamageStock", "AdjustmentId"))
        f.txtItemName.Text = "Cou"
        f.CloudStartMenuButton3.PerformClick()
        Assert.Equal("Cough", Shown(MyProject.Forms.frmReportsViewerDamageStockByItem, "DamageStockItem", "MedicineName"))
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ProfitAndLossShowsTheTotalsOfSalesPurchasesTaxesAndStock()
        SeedAndLogIn()
        Dim f = MyProject.Forms.frmReportsProfitLoss
        f.Show()
        f.btnSales.PerformClick()
        ' These are totals of the seeded rows. Sales: 106 + 212 = 318. Purchases: 318 + 424 = 742.
        ' Tax 5 + 10 = 15 and additional tax 1 + 2 = 3 are the sales' figures. Stock: 20 + 20 + 50
        ' = 90.
        Assert.Equal("318", f.txtTotalSales.Text)
        Assert.Equal("742", f.txtTotalPurchase.Text)
        Assert.Equal("15", f.txtTaxPayable.Text)
        Assert.Equal("3", f.txtAdditionalTaxPayable.Text)
        Assert.Equal("90", f.txtTotalStock.Text)
    End Sub

    <Fact>
    Public Sub ProfitAndLossWithNoPurchasesYetLeavesThatTotalEmptyAndShowsTheOthers()
        SeedAndLogIn()
        TestDb.Exec("delete from Purchase")
        Dim f = MyProject.Forms.frmReportsProfitLoss
        f.Show()
        f.btnSales.PerformClick()
        ' With Purchase emptied, its total is left blank rather than 0. Tax 15 and stock 90 stay
        ' the same, so neither draws on purchases.
        Assert.Equal("", f.txtTotalPurchase.Text)
        Assert.Equal("15", f.txtTaxPayable.Text)
        Assert.Equal("90", f.txtTotalStock.Text)
        Assert.Empty(Dialogs.Messages)
    End Sub
End Class
