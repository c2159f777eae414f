''' <summary>The start: log in, the main window with its dashboard, and the licence screens.</summary>
Public Class StartTests
    Inherits FormsTest

    ''' <summary>
    ''' Returns the default form instances; FormsTest.Dispose disposes them and clears their fields
    ''' after each test, so each test reaches fresh forms through Forms.frmLogin, Forms.frmMain and
    ''' the rest.
    ''' </summary>
    Private Shared Function Forms() As MyProject.MyForms
        Return MyProject.Forms
    End Function

    <Fact>
    Public Sub WrongPasswordOrEmptyUserNameShowsTheErrorAndStaysOnTheLogin()
        LogIn("admin", "wrong")
        Assert.Equal("Invalid User Name or Password.", Forms.frmLogin.lblError.Text)
        Assert.True(Forms.frmLogin.Visible)
        Assert.False(Forms.frmMain.Visible)

        ' The label is cleared first so the second check passes only if the empty user name sets
        ' the message again.
        Forms.frmLogin.lblError.Text = ""
        LogIn("", "admin")
        Assert.Equal("Invalid User Name or Password.", Forms.frmLogin.lblError.Text)
        Assert.False(Forms.frmMain.Visible)
    End Sub

    <Fact>
    Public Sub TheShippedUserOpensTheMainWindowWithTheDashboardInside()
        ' LogIn defaults to admin/admin, and the names, company, city and e-mail checked below
        ' come from the rows in the Pharmacy.sql copy that TestDb.Fresh sets up.
        LogIn()
        Assert.False(Forms.frmLogin.Visible)
        Assert.True(Forms.frmMain.Visible)
        Assert.Equal("Store Manager", Forms.frmMain.txtName.Text)
        Dim dashboard = Forms.frmQuickLaunch
        Assert.Same(Forms.frmMain, dashboard.MdiParent)
        Assert.Equal("Store Manager", dashboard.lblFullName.Text)
        Assert.Equal("Administrator", dashboard.lblDesignation.Text)
        Assert.Equal("My Pharmacy", dashboard.lblCompanyName.Text)
        Assert.Equal("Springfield", dashboard.lblCity.Text)
        Assert.Equal("store@example.com", Forms.frmMain.txtEmail.Text)
        Assert.Equal("Software Not Activated.", dashboard.Label12.Text)
        Assert.Equal("Activate Now", dashboard.Button1.Text)
    End Sub

    <Fact>
    Public Sub TheDashboardTotalsTheSalesPurchasesTaxesAndStock()
        ' The sales totals 106 + 212 give 318, and the stock value 40.5 is 20 + 20.5 from the two
        ' items. The taxes 15 and 3 equal both the sales' 5 + 10 and 1 + 2 and the single
        ' purchase's 15 and 3.
        TestDb.Exec("insert into Sales values (1,'2026/12/01','Retail',10001,'Ann','Road 1','admin',100,5,1,0,106)")
        TestDb.Exec("insert into Sales values (2,'2026/12/02','Retail',10001,'Ann','Road 1','admin',200,10,2,0,212)")
        TestDb.Exec("insert into Purchase values (1,'2026/12/01',1,'Acme','Road 2',300,15,3,0,330)")
        TestDb.Exec("insert into Items values (1,'Tablet','Acme','Aspirin','B1',2,3,10,20,'','2027/01/01')")
        TestDb.Exec("insert into Items values (2,'Syrup','Acme','Cough','B2',4,6,5,20.5,'','2027/01/01')")
        LogIn()
        ' The longer pump lets the dashboard's events and timers run before its totals are read.
        Ui.Pump(500)
        Dim dashboard = Forms.frmQuickLaunch
        Assert.Equal("318", dashboard.lblSaleValue.Text)
        Assert.Equal("330", dashboard.lblPurchaseValue.Text)
        Assert.Equal("15", dashboard.lblTaxPayable.Text)
        Assert.Equal("3", dashboard.lblAdditionalTaxPayable.Text)
        Assert.Equal("40.5", dashboard.lblStockValue.Text)
        ' Each total stands beside its caption.
        Assert.Equal({dashboard.Label9.Top, dashboard.Label4.Top, dashboard.Label8.Top, dashboard.Label7.Top, dashboard.Label6.Top},
                     {dashboard.lblPurchaseValue.Top, dashboard.lblStockValue.Top, dashboard.lblSaleValue.Top, dashboard.lblTaxPayable.Top, dashboard.lblAdditionalTaxPayable.Top})
    End Sub

    <Fact>
    Public Sub ActivationWithAKeyIsRefusedAndTheCopyStaysUnregistered()
        LogIn()
        ' The callback sets this once the Dialogs timer finds frmActivate visible, and the checks
        ' after the click rely on that having happened.
        Dim reference As String = ""
        Dialogs.WhenShown(Of GarvoVia.frmActivate)(
                Sub(activate)
                    reference = activate.lblCustRef.Text
                    activate.txtSK1.Text = "ABCDE"
                    activate.txtSK2.Text = "FGHIJ"
                    activate.txtSK3.Text = "KLMNO"
                    activate.txtSK4.Text = "PQRST"
                    ' The error box this click raises is answered by the Dialogs timer and its
                    ' text is recorded, so Assert.Single below also proves that no other box
                    ' appeared.
                    activate.btnRegister.PerformClick()
                    activate.Close()
                End Sub)
        Forms.frmQuickLaunch.Button1.PerformClick()
        Assert.Equal(6, reference.Length)
        Assert.Single(Dialogs.Messages)
        Assert.StartsWith("There was an error registering your software", Dialogs.Messages(0))
        ' A new license screen opened after the refused key must still read as unregistered.
        Forms.frmLicenseInfo.Show()
        Assert.Equal("Software not registered.", Forms.frmLicenseInfo.Label1.Text)
        Assert.Equal("Activate Now", Forms.frmLicenseInfo.Button1.Text)
    End Sub

    <Fact>
    Public Sub ValidateShowsTheActivationAndTheDaysLeftInsideTheMainWindow()
        ' The activation is dated five days back, and the screen is expected to show 10 days left.
        TestDb.Exec("insert into Validation values (7,'Ann','REF123','KEY-42','Activated','" & Format(Now.AddDays(-5), "yyyy/MM/dd") & "')")
        LogIn()
        Forms.frmMain.ValidateToolStripMenuItem.PerformClick()
        Ui.Pump(200)
        Dim validate = Forms.frmValidate
        Assert.Same(Forms.frmMain, validate.MdiParent)
        ' The five labels are compared as one array, so a failure shows every value side by side.
        Assert.Equal({"7", "REF123", "KEY-42", "Activated", "10"},
                     {validate.lblActivationId.Text, validate.lblCustomerRef.Text, validate.lblActivationKey.Text, validate.lblValidationStatus.Text, validate.lblDaysLeft.Text})
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ExitOnTheLoginAndClosingTheMainWindowEndTheProgram()
        Dim loginForm = Forms.frmLogin
        loginForm.Show()
        ' Exit on its own has to dispose the login form.
        loginForm.btnExit.PerformClick()
        Assert.True(loginForm.IsDisposed)

        LogIn()
        ' The form disposed above is replaced: reading the default instance again gives the new
        ' login form that LogIn showed and hid.
        loginForm = Forms.frmLogin
        ' Closing the main window must also dispose the hidden login form.
        Forms.frmMain.Close()
        Assert.True(loginForm.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheMenuOpensEachScreenInsideTheMainWindowWithItsSearchBoxesInSight()
        LogIn()
        Dim main = Forms.frmMain
        ' Mono adds a maximized child's window menu to the menu bar: those items have no name.
        Dim entries = main.MenuStrip1.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripMenuItem)()) _
            .Where(Function(i) i.Name <> "" AndAlso i IsNot main.ExitToolStripMenuItem AndAlso i IsNot main.ActivateToolStripMenuItem AndAlso i IsNot main.ValidateToolStripMenuItem).ToList()
        ' Exit, Activate and Validate are left out here. Exit would end the program, as the test
        ' above shows.
        For Each entry In entries
            entry.PerformClick()
            Ui.Pump(50)
            ' The entry's text is the failure message, so a failing entry names itself.
            Assert.True(main.ActiveMdiChild IsNot Nothing AndAlso main.ActiveMdiChild.Visible, entry.Text)
            ' Only ToolStrips placed directly on the child form are searched, and each text box on
            ' them must have a width above zero.
            For Each box In main.ActiveMdiChild.Controls.OfType(Of ToolStrip)().SelectMany(Function(b) b.Items.OfType(Of ToolStripTextBox)())
                Assert.True(box.Width > 0, entry.Text & ": " & box.Name)
            Next
        Next
        Assert.Empty(Dialogs.Messages)
    End Sub
End Class
