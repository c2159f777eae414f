''' <summary>Vendors, tax groups, store info and user accounts, driven as a signed-in user would.</summary>
Public Class MasterTests2
    Inherits FormsTest

    ''' <summary>
    ''' F holds the project's collection of default form instances, so each test reaches its forms
    ''' through that one shared reference.
    ''' </summary>
    Private Shared ReadOnly F As MyProject.MyForms = MyProject.Forms

    <Fact>
    Public Sub AddingVendorsOffersTheNextNumberAndListsThem()
        Dim vendors = F.frmVendors
        ' A Yes answer lets the add dialogs' confirmations proceed.
        Dialogs.Answer = DialogResult.Yes
        Open(vendors)
        Dim offered As New List(Of String)
        For Each name As String In {"Acme", "Medico"}
            Dim n As String = name
            Dialogs.WhenShown(Of GarvoVia.frmVendorsAdd)(
                Sub(d)
                    offered.Add(d.txtVendorNo.Text)
                    d.txtName.Text = n
                    d.txtCity.Text = "Springfield"
                    d.btnSave.PerformClick()
                End Sub)
            vendors.btnAddNew.PerformClick()
        Next
        ' An empty Vendor table offers 10001 first, then 10002 once the first vendor is saved.
        Assert.Equal({"10001", "10002"}, offered)
        Assert.Equal({"Acme", "Medico"}, Column(vendors.dgrdVendors, 1))
        ' The city typed in the dialog is read back from the table for the second vendor.
        Assert.Equal("Springfield", TestDb.Query("select City from Vendor where VendorNo=10002").Rows(0)(0))
    End Sub

    ''' <summary>
    ''' Two vendors are inserted straight into the table, numbered 10001 and 10002, with different
    ''' cities and phone numbers so each search box and each edited field can be told apart.
    ''' </summary>
    Private Shared Sub TwoVendors()
        TestDb.Exec("insert into Vendor values (10001,'Acme','Road 1','Springfield','State','10001','Country','555-0001')")
        TestDb.Exec("insert into Vendor values (10002,'Medico','Road 2','Shelbyville','State','10002','Country','555-0002')")
    End Sub

    <Fact>
    Public Sub DoubleClickingAVendorEditsItAndDeleteRemovesItOnlyWhenConfirmed()
        TwoVendors()
        Dialogs.Answer = DialogResult.Yes
        Dim vendors = F.frmVendors
        Open(vendors)
        Dim shown As String = ""
        Dialogs.WhenShown(Of GarvoVia.frmVendorsEdit)(
            Sub(d)
                ' The four values the edit dialog opens with are joined by spaces, which proves it
                ' loaded the second row.
                shown = d.txtVendorNo.Text & " " & d.txtName.Text & " " & d.txtCity.Text & " " & d.txtPhoneNo.Text
                d.txtName.Text = "Medico Ltd"
                d.txtPhoneNo.Text = "555-0009"
                d.btnSave.PerformClick()
            End Sub)
        ClickRow(vendors.dgrdVendors, 1, "OnDoubleClick")
        Assert.Equal("10002 Medico Shelbyville 555-0002", shown)
        Assert.Equal({"Acme", "Medico Ltd"}, Column(vendors.dgrdVendors, 1))
        Dim row = TestDb.Query("select * from Vendor where VendorNo=10002").Rows(0)
        ' Only the name, the city and the phone number are compared. The city was left alone and
        ' must survive the save.
        Assert.Equal({"Medico Ltd", "Shelbyville", "555-0009"}, {row("VendorName"), row("City"), row("PhoneNo")})

        ' Earlier messages are dropped so the asserted sequence starts at the first delete.
        Dialogs.Messages.Clear()
        ClickRow(vendors.dgrdVendors, 0)
        ' The first press is answered No, so the row stays. The second press is answered Yes and
        ' removes it.
        Dialogs.Answer = DialogResult.No
        vendors.btnDelete.PerformClick()
        Dialogs.Answer = DialogResult.Yes
        vendors.btnDelete.PerformClick()
        ' Each press shows the same confirmation followed by its outcome: cancelled, then deleted.
        Assert.Equal({"Store Manager, Are You Sure To Delete Acme Record?", "Delete Procedure Was Cancelled",
                      "Store Manager, Are You Sure To Delete Acme Record?", "The Record has Been Deleted Successfully"}, Dialogs.Messages)
        Assert.Equal({"Medico Ltd"}, Column(vendors.dgrdVendors, 1))
        Assert.Equal(1, TestDb.Query("select * from Vendor").Rows.Count)
    End Sub

    <Fact>
    Public Sub VendorSearchBoxesFindByNumberNameAndCity()
        TwoVendors()
        Dim vendors = F.frmVendors
        Open(vendors)
        ' Each box filters on its own column: number, name or city.
        Search(vendors.txtVendorNo, "10002")
        Assert.Equal({"Medico"}, Column(vendors.dgrdVendors, 1))
        Search(vendors.txtVendorName, "Acme")
        Assert.Equal({"Acme"}, Column(vendors.dgrdVendors, 1))
        Search(vendors.txtCity, "Shelbyville")
        Assert.Equal({"Medico"}, Column(vendors.dgrdVendors, 1))
        vendors.btnShowAll.PerformClick()
        Assert.Equal({"Acme", "Medico"}, Column(vendors.dgrdVendors, 1))
    End Sub

    <Fact>
    Public Sub VendorsPrintAllAndPrintSelectedIntoTheViewer()
        TwoVendors()
        Dim vendors = F.frmVendors
        Open(vendors)
        ' Both reports are requested before either viewer is read; the selected report uses row 1,
        ' the second vendor.
        vendors.PrintAllToolStripMenuItem.PerformClick()
        ClickRow(vendors.dgrdVendors, 1)
        vendors.PrintSelectedToolStripMenuItem.PerformClick()
        Ui.Pump(200)
        ' Neither print may raise a message box.
        Assert.Empty(Dialogs.Messages)
        Assert.Equal({"Acme", "Medico"}, Printed(F.frmReportsViewerVendorsAll.CrystalReportViewer1))
        Assert.Equal({"Medico"}, Printed(F.frmReportsViewerVendors.CrystalReportViewer1))
    End Sub

    ''' <summary>The vendor names a report viewer shows, after checking it heads them with the store.</summary>
    Private Shared Function Printed(ByVal viewer As Control) As String()
        ' The viewer's first label must start with the store name before the vendor names are read
        ' from the first grid that has a VendorName column.
        Assert.StartsWith("My Pharmacy", viewer.Controls.OfType(Of Label)().First().Text)
        Return Column(viewer.Controls.OfType(Of DataGridView)().First(Function(g) g.Columns.Contains("VendorName")), "VendorName")
    End Function

    <Fact>
    Public Sub TaxGroupsAddWithTheNextIdEditOnDoubleClickAndDelete()
        ' The ids 10001 and 10004 leave a gap, so the offered 10005 is the highest id plus one,
        ' not the row count plus one, which would give 10003.
        TestDb.Exec("insert into TaxGroup values (10001,'VAT',5,'Value added')")
        TestDb.Exec("insert into TaxGroup values (10004,'GST',12,'Goods')")
        Dialogs.Answer = DialogResult.Yes
        Dim taxes = F.frmTaxGroups
        Open(taxes)
        Dim offered As String = ""
        Dialogs.WhenShown(Of GarvoVia.frmTaxGroupsAdd)(
            Sub(d)
                offered = d.txtTaxId.Text
                d.txtName.Text = "Cess"
                d.txtRate.Text = "2.5"
                d.btnSave.PerformClick()
            End Sub)
        taxes.btnAddNew.PerformClick()
        Assert.Equal("10005", offered)
        Assert.Equal({"VAT", "GST", "Cess"}, Column(taxes.dgrdTaxGroups, 1))

        Dim shown As String = ""
        Dialogs.WhenShown(Of GarvoVia.frmTaxGroupsEdit)(
            Sub(d)
                ' The handler records the id, name, rate and notes the edit dialog opens with,
                ' then changes only the rate.
                shown = d.txtTaxId.Text & " " & d.txtName.Text & " " & d.txtRate.Text & " " & d.txtAdditionalNotes.Text
                d.txtRate.Text = "18"
                d.btnSave.PerformClick()
            End Sub)
        ClickRow(taxes.dgrdTaxGroups, 1, "OnDoubleClick")
        Assert.Equal("10004 GST 12 Goods", shown)
        ' The stored rate comes back from the query as a Double.
        Assert.Equal(18.0, TestDb.Query("select TaxRate from TaxGroup where TaxId=10004").Rows(0)(0))

        ClickRow(taxes.dgrdTaxGroups, 0)
        ' Row 0, the first tax group, is deleted. The remaining rates are then listed as the text
        ' 18 and 2.5.
        taxes.btnDelete.PerformClick()
        Assert.Equal({"GST", "Cess"}, Column(taxes.dgrdTaxGroups, 1))
        Assert.Equal({"18", "2.5"}, Column(taxes.dgrdTaxGroups, 2))
        Assert.Contains("Store Manager, Are You Sure To Delete VAT Record?", Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub AUserAddedOnlyWithAConfirmedPasswordCanLogIn()
        Dialogs.Answer = DialogResult.Yes
        Dim users = F.frmUserAccount
        Open(users)
        ' The value -1 tells "the handler never ran" apart from "zero rows found".
        Dim refusedRows As Integer = -1
        Dialogs.WhenShown(Of GarvoVia.frmUserAdd)(
            Sub(d)
                d.txtUserName.Text = "jane"
                d.txtFirstName.Text = "Jane"
                d.txtLastName.Text = "Doe"
                d.cboDesignation.Text = "Pharmacist"
                d.cboGender.Text = "Female"
                d.txtPassword.Text = "secret"
                ' The confirmation differs from the password, so the first save must be refused.
                ' The table is checked for the user between the two saves.
                d.txtConfirmPassword.Text = "secert"
                d.btnSave.PerformClick()
                refusedRows = TestDb.Query("select * from UserAccount where UserName='jane'").Rows.Count
                ' The same dialog is corrected and saved again. This second save is the one that
                ' adds the user.
                d.txtConfirmPassword.Text = "secret"
                d.btnSave.PerformClick()
            End Sub)
        users.btnAddNew.PerformClick()
        Assert.Equal(0, refusedRows)
        Assert.Equal("Password And Confirm Password Do Not Match!", Dialogs.Messages(0))
        ' A seeded admin account already exists and is listed before the new user.
        Assert.Equal({"admin", "jane"}, Column(users.dgrdUserAccount, 0))

        ' Signing in with the new account shows the user's first and last name, joined by a space,
        ' on the main form.
        LogIn("jane", "secret")
        Assert.Equal("Jane Doe", F.frmMain.txtName.Text)
    End Sub

    Private Shared Sub SecondUser()
        ' The stored password here is the value the edit dialog must pre-fill into its
        ' confirmation box.
        TestDb.Exec("insert into UserAccount values ('jane','Jane','Doe','Pharmacist','Female','jane@example.com','secret')")
    End Sub

    <Fact>
    Public Sub DoubleClickingAUserEditsItAndDeleteRemovesIt()
        SecondUser()
        Dialogs.Answer = DialogResult.Yes
        Dim users = F.frmUserAccount
        Open(users)
        Dim shown As String = ""
        Dialogs.WhenShown(Of GarvoVia.frmUserEdit)(
            Sub(d)
                ' The dialog title carries the user name, and the confirmation box opens holding
                ' the stored password.
                shown = d.Text & ": " & d.txtFirstName.Text & " " & d.cboDesignation.Text & " " & d.cboGender.Text & " " & d.txtConfirmPassword.Text
                d.txtLastName.Text = "Roe"
                d.txtPassword.Text = "newpass"
                d.txtConfirmPassword.Text = "newpass"
                d.btnSave.PerformClick()
            End Sub)
        ClickRow(users.dgrdUserAccount, 1, "OnDoubleClick")
        Assert.Equal("User Account jane: Jane Pharmacist Female secret", shown)
        ' Column 2 holds last names: the admin's stays as seeded, and the edited user's now reads
        ' Roe.
        Assert.Equal({"Manager", "Roe"}, Column(users.dgrdUserAccount, 2))
        Assert.Equal("newpass", TestDb.Query("select Password from UserAccount where UserName='jane'").Rows(0)(0))

        ' Row 1 is selected again before Delete, so the second user is the one removed.
        ClickRow(users.dgrdUserAccount, 1)
        users.btnDelete.PerformClick()
        ' The prompt for a user prefixes the name with "User Name".
        Assert.Contains("Store Manager, Are You Sure To Delete User Name jane Record?", Dialogs.Messages)
        Assert.Equal({"admin"}, Column(users.dgrdUserAccount, 0))
        Assert.Equal(1, TestDb.Query("select * from UserAccount").Rows.Count)
    End Sub

    <Fact>
    Public Sub UserSearchBoxesFindByUserFirstAndLastName()
        SecondUser()
        Dim users = F.frmUserAccount
        Open(users)
        Search(users.txtUserName, "jane")
        Assert.Equal({"jane"}, Column(users.dgrdUserAccount, 0))
        ' Only the seeded admin has a first name matching this text.
        Search(users.txtFirstName, "Store")
        Assert.Equal({"admin"}, Column(users.dgrdUserAccount, 0))
        Search(users.txtLastName, "Doe")
        Assert.Equal({"jane"}, Column(users.dgrdUserAccount, 0))
        users.btnShowAll.PerformClick()
        Assert.Equal({"admin", "jane"}, Column(users.dgrdUserAccount, 0))
    End Sub

    <Fact>
    Public Sub StoreInfoSavesChangesWithTaxesPickedFromTheTaxGroups()
        ' The two groups list in this order in the tax grids, so row 1 is the second group and row
        ' 0 the first.
        TestDb.Exec("insert into TaxGroup values (10001,'VAT',5,'')")
        TestDb.Exec("insert into TaxGroup values (10002,'GST',12.5,'')")
        Dialogs.Answer = DialogResult.Yes
        Dim store = F.frmStoreInfo
        Open(store)
        ' The form opens with the stored store details, including the tax name and rate.
        Assert.Equal("My Pharmacy Springfield VAT 5", store.txtCompanyName.Text & " " & store.txtCity.Text & " " & store.txtTax.Text & " " & store.txtTaxRate.Text)
        ' Clicking a tax box shows its grid of tax groups to pick from.
        Raise(store.txtTax, "OnClick")
        Assert.True(store.dgrdTax.Visible)
        ClickRow(store.dgrdTax, 1)
        Raise(store.txtAdditionalTax, "OnClick")
        ClickRow(store.dgrdAdditionalTax, 0)
        ' After a pick from the additional tax grid, the first tax grid is no longer visible.
        Assert.False(store.dgrdTax.Visible)
        store.txtPhone.Text = "555-0199"
        store.btnSave.PerformClick()
        Dim row = TestDb.Query("select * from StoreInfo").Rows(0)
        ' The main tax is the second group and the additional tax the first. Both rates are read
        ' back as text, giving 12.5 and 5.
        Assert.Equal({"555-0199", "GST", "12.5", "VAT", "5"}, {row("PhoneNo"), row("Tax"), CStr(row("TaxRate")), row("AdditionalTax"), CStr(row("AdditionalTaxRate"))})
        ' A successful save hides the form.
        Assert.False(store.Visible)
    End Sub

    <Fact>
    Public Sub StoreInfoRefusesAnEmptyCompulsoryFieldAndHighlightsIt()
        Dialogs.Answer = DialogResult.Yes
        Dim store = F.frmStoreInfo
        Open(store)
        ' City and email are compulsory; Address2 is emptied as well, but its colour is not
        ' checked.
        store.txtCity.Text = ""
        store.txtEmail.Text = ""
        store.txtAddress2.Text = ""
        store.btnSave.PerformClick()
        Assert.Equal({"Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!"}, Dialogs.Messages)
        ' The untouched Zip box stays White, so only the emptied compulsory boxes turn Silver.
        Assert.Equal({Drawing.Color.Silver, Drawing.Color.Silver, Drawing.Color.White}, {store.txtCity.BackColor, store.txtEmail.BackColor, store.txtZip.BackColor})
        ' The refused save leaves the stored city unchanged and keeps the form open.
        Assert.Equal("Springfield", TestDb.Query("select City from StoreInfo").Rows(0)(0))
        Assert.True(store.Visible)
    End Sub
End Class
