''' <summary>The master screens: customers, customer types, item types and manufacturers.</summary>
Public Class MasterTests
    Inherits FormsTest

    ''' <summary>
    ''' Every confirmation box in these tests is answered Yes, so each Delete click goes through the
    ''' prompt and removes the selected row.
    ''' </summary>
    Public Sub New()
        Dialogs.Answer = DialogResult.Yes
    End Sub

    <Fact>
    Public Sub CustomersAreAddedWithTheNextNumberListedSearchedEditedDeletedAndPrinted()
        ' The add and edit dialogs pick the customer type by one of these two names, and the
        ' chosen text is what gets stored in Customer.CustomerTypes.
        TestDb.Exec("insert into CustomerTypes values ('Retail',''), ('Wholesale','')")
        Dim screen = MyProject.Forms.frmCustomers
        Open(screen)
        Dim offered As New List(Of String)
        For Each name As String In {"Ann", "Bob"}
            ' Each dialog handler works on its own copy of the name, so the first pass fills in
            ' the first customer and the second pass the second.
            Dim n As String = name
            ' The handler is registered before the Add New click that shows the dialog; it records
            ' the number the dialog offers, fills every field and saves.
            Dialogs.WhenShown(Of GarvoVia.frmCustomersAdd)(
                Sub(f)
                    offered.Add(f.txtCustomerNo.Text)
                    f.cmbCustomerTypes.Text = If(n = "Ann", "Retail", "Wholesale")
                    f.txtName.Text = n
                    f.txtAddress.Text = "Road 1"
                    f.txtCity.Text = If(n = "Ann", "Springfield", "Shelbyville")
                    f.txtState.Text = "State"
                    f.txtZip.Text = "12345"
                    f.txtCountry.Text = "Country"
                    f.txtPhoneNo.Text = "555"
                    f.btnSave.PerformClick()
                End Sub)
            screen.btnAddNew.PerformClick()
        Next
        ' With an empty Customer table the first number offered is 10001, and the next one follows
        ' the saved 10001, giving 10002.
        Assert.Equal({"10001", "10002"}, offered)
        Assert.Equal({"Ann", "Bob"}, Column(screen.dgrdCustomers, 2))
        Assert.Equal("Wholesale", TestDb.Query("select CustomerTypes from Customer where CustomerNo=10002").Rows(0)(0))

        ' The search boxes keep their own names. txtItemNo filters by customer number,
        ' txtSalesDate by customer name and txtCity by city, as the asserted rows show.
        Search(screen.txtItemNo, "10002")
        Assert.Equal({"Bob"}, Column(screen.dgrdCustomers, 2))
        Search(screen.txtSalesDate, "Ann")
        Assert.Equal({"10001"}, Column(screen.dgrdCustomers, 0))
        Search(screen.txtCity, "Shelbyville")
        Assert.Equal({"Bob"}, Column(screen.dgrdCustomers, 2))
        screen.btnShowAll.PerformClick()
        Assert.Equal({"Ann", "Bob"}, Column(screen.dgrdCustomers, 2))

        Dim shown As String = ""
        ' The handler records the name and type the edit dialog was pre-filled with before it
        ' overwrites them, which proves the double-click loaded the second customer.
        Dialogs.WhenShown(Of GarvoVia.frmCustomersEdit)(
            Sub(f)
                shown = f.txtName.Text & "/" & f.cmbCustomerTypes.Text
                f.cmbCustomerTypes.Text = "Retail"
                f.txtName.Text = "Bobby"
                f.btnSave.PerformClick()
            End Sub)
        ClickRow(screen.dgrdCustomers, 1, "OnDoubleClick")
        Assert.Equal("Bob/Wholesale", shown)
        ' City was not touched in the dialog, so it keeps its saved value while the type and the
        ' name change.
        Dim row = TestDb.Query("select CustomerTypes, CustomerName, City from Customer where CustomerNo=10002").Rows(0)
        Assert.Equal({"Retail", "Bobby", "Shelbyville"}, row.ItemArray)

        ' Both reports are requested before either viewer is read. The selected report uses row 0,
        ' which is clicked between the two menu items.
        screen.PrintAllToolStripMenuItem.PerformClick()
        ClickRow(screen.dgrdCustomers, 0)
        screen.PrintSelectedToolStripMenuItem.PerformClick()
        Ui.Pump(200)
        ' Each viewer must hold exactly one grid, and column 2 of that grid carries the names; the
        ' full list already shows the edited name.
        Assert.Equal({"Ann", "Bobby"}, Column(MyProject.Forms.frmReportsViewerCustomerAll.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single(), 2))
        Assert.Equal({"Ann"}, Column(MyProject.Forms.frmReportsViewerCustomer.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single(), 2))

        ' Row 0 is still the selected row from the print step, so Delete removes the first
        ' customer and only 10002 remains.
        screen.btnDelete.PerformClick()
        Assert.Equal({"10002"}, Rows("select CustomerNo from Customer"))
        ' The confirmation text quotes the name of the record being deleted.
        Assert.Contains("Store Manager, Are You Sure To Delete Ann Record?", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub CustomerTypesAreAddedListedEditedByTheirNameAndDeleted()
        Dim screen = MyProject.Forms.frmCustomerTypes
        ' The screen starts with no customer types, and each name typed in the add dialog becomes
        ' column 0 of the list.
        Open(screen)
        For Each name As String In {"Retail", "Wholesale"}
            Dim n As String = name
            Dialogs.WhenShown(Of GarvoVia.frmCustomerTypesAdd)(
                Sub(f)
                    f.txtName.Text = n
                    f.txtAdditionalNotes.Text = n & " buyers"
                    f.btnSave.PerformClick()
                End Sub)
            screen.btnAddNew.PerformClick()
        Next
        Assert.Equal({"Retail", "Wholesale"}, Column(screen.dgrdCustomerTypes, 0))

        Dim shown As String = ""
        Dialogs.WhenShown(Of GarvoVia.frmCustomerTypesEdit)(
            Sub(f)
                ' The edit dialog must open pre-filled with the second type's name and notes; the
                ' handler then renames it.
                shown = f.txtName.Text & "/" & f.txtAdditionalNotes.Text
                f.txtName.Text = "Trade"
                f.txtAdditionalNotes.Text = "Shops"
                f.btnSave.PerformClick()
            End Sub)
        ClickRow(screen.dgrdCustomerTypes, 1, "OnDoubleClick")
        Assert.Equal("Wholesale/Wholesale buyers", shown)
        ' The rename changes the row in place: the list still has two rows, and the second now
        ' reads Trade.
        Assert.Equal({"Retail", "Trade"}, Column(screen.dgrdCustomerTypes, 0))
        ' The notes are found under the new name, which shows the rename and the notes change were
        ' saved together.
        Assert.Equal("Shops", TestDb.Query("select AdditionalNotes from CustomerTypes where CustomerTypes='Trade'").Rows(0)(0))

        ClickRow(screen.dgrdCustomerTypes, 0)
        screen.btnDelete.PerformClick()
        Assert.Equal({"Trade"}, Column(screen.dgrdCustomerTypes, 0))
        Assert.Equal(1, TestDb.Query("select * from CustomerTypes").Rows.Count)
    End Sub

    <Fact>
    Public Sub ItemTypesAreAddedWithTheIdAfterTheHighestListedSearchedEditedAndDeleted()
        ' Seeding id 10001 shows that the offered id follows the highest existing one: 10002 for
        ' the first add, then 10003.
        TestDb.Exec("insert into ItemTypes values (10001,'Capsule','-')")
        Dim screen = MyProject.Forms.frmItemTypes
        Open(screen)
        Dim offered As New List(Of String)
        For Each name As String In {"Tablet", "Syrup"}
            Dim n As String = name
            Dialogs.WhenShown(Of GarvoVia.frmItemTypesAdd)(
                Sub(f)
                    offered.Add(f.txtItemTypeId.Text)
                    f.txtName.Text = n
                    f.txtAdditionalNotes.Text = "-"
                    f.btnSave.PerformClick()
                End Sub)
            screen.btnAddNew.PerformClick()
        Next
        Assert.Equal({"10002", "10003"}, offered)
        ' New types are listed after the seeded one, in the order they were added.
        Assert.Equal({"Capsule", "Tablet", "Syrup"}, Column(screen.dgrdItemTypes, 1))

        Search(screen.txtItemTypeId, "10003")
        Assert.Equal({"Syrup"}, Column(screen.dgrdItemTypes, 1))
        Search(screen.txtName, "Tablet")
        Assert.Equal({"10002"}, Column(screen.dgrdItemTypes, 0))
        screen.btnShowAll.PerformClick()
        Assert.Equal({"Capsule", "Tablet", "Syrup"}, Column(screen.dgrdItemTypes, 1))

        Dim shown As String = ""
        Dialogs.WhenShown(Of GarvoVia.frmItemTypesEdit)(
            Sub(f)
                shown = f.txtItemTypeId.Text & "/" & f.txtName.Text
                f.txtName.Text = "Liquid"
                f.txtAdditionalNotes.Text = "Bottles"
                f.btnSave.PerformClick()
            End Sub)
        ' Row 2 is the third type, 10003, so the edit dialog must open with its id and name.
        ClickRow(screen.dgrdItemTypes, 2, "OnDoubleClick")
        Assert.Equal("10003/Syrup", shown)
        ' The whole row is compared. The id comes back as a Long, and the dialog's notes replace
        ' the seeded dash.
        Assert.Equal({10003L, "Liquid", "Bottles"}, TestDb.Query("select * from ItemTypes where ItemTypesId=10003").Rows(0).ItemArray)

        ClickRow(screen.dgrdItemTypes, 0)
        screen.btnDelete.PerformClick()
        ' The list is read only after Show All, so the check covers the full table with the seeded
        ' first type gone.
        screen.btnShowAll.PerformClick()
        Assert.Equal({"Tablet", "Liquid"}, Column(screen.dgrdItemTypes, 1))
        Assert.Equal(2, TestDb.Query("select * from ItemTypes").Rows.Count)
    End Sub

    <Fact>
    Public Sub ManufacturersAreAddedWithTheNextIdListedSearchedEditedAndDeleted()
        Dim screen = MyProject.Forms.frmManufacturer
        Open(screen)
        Dim offered As New List(Of String)
        For Each name As String In {"Acme", "Zenith"}
            Dim n As String = name
            Dialogs.WhenShown(Of GarvoVia.frmManufacturerAdd)(
                Sub(f)
                    ' In this dialog txtCustomerNo holds the manufacturer id; the first id offered
                    ' on an empty table is 10001.
                    offered.Add(f.txtCustomerNo.Text)
                    f.txtName.Text = n
                    f.txtCity.Text = n & " City"
                    f.btnSave.PerformClick()
                End Sub)
            screen.btnAddNew.PerformClick()
        Next
        Assert.Equal({"10001", "10002"}, offered)
        Assert.Equal({"Acme", "Zenith"}, Column(screen.dgrdItems, 1))

        Search(screen.txtItemNo, "10002")
        Assert.Equal({"Zenith"}, Column(screen.dgrdItems, 1))
        Search(screen.txtName, "Acme")
        Assert.Equal({"10001"}, Column(screen.dgrdItems, 0))
        ' The city search must match the whole city text given to the second manufacturer.
        Search(screen.txtCity, "Zenith City")
        Assert.Equal({"Zenith"}, Column(screen.dgrdItems, 1))
        screen.btnShowAll.PerformClick()
        Assert.Equal({"Acme", "Zenith"}, Column(screen.dgrdItems, 1))

        Dim shown As String = ""
        Dialogs.WhenShown(Of GarvoVia.frmManufacturerEdit)(
            Sub(f)
                ' Id, name and city are recorded as the dialog shows them on opening; only the
                ' name is then changed.
                shown = f.txtCustomerNo.Text & "/" & f.txtName.Text & "/" & f.txtCity.Text
                f.txtName.Text = "Zenith Labs"
                f.btnSave.PerformClick()
            End Sub)
        ClickRow(screen.dgrdItems, 1, "OnDoubleClick")
        Assert.Equal("10002/Zenith/Zenith City", shown)
        ' The id comes back as a Long, and the untouched city keeps its saved value.
        Assert.Equal({10002L, "Zenith Labs", "Zenith City"}, TestDb.Query("select * from Manufacturer where ManufacturerId=10002").Rows(0).ItemArray)

        ClickRow(screen.dgrdItems, 0)
        screen.btnDelete.PerformClick()
        ' The prompt names the first manufacturer, which row 0 selected, and only the renamed
        ' second one is left in the grid and the table.
        Assert.Contains("Store Manager, Are You Sure To Delete Acme Record?", Dialogs.Messages)
        Assert.Equal({"Zenith Labs"}, Column(screen.dgrdItems, 1))
        Assert.Equal(1, TestDb.Query("select * from Manufacturer").Rows.Count)
    End Sub
End Class
