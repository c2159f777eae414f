Imports Microsoft.Win32

''' <summary>Items: the list and its searches, add within the trial's limit, edit, delete, print.</summary>
Public Class ItemTests
    Inherits FormsTest

    ''' <summary>
    ''' Inserts a Tablet from Acme with cost 2, selling price 3, quantity 10 and stock value 20; the
    ''' number, name and batch bind in order to the three ? marks.
    ''' </summary>
    Private Shared Sub AddRow(ByVal no As Integer, ByVal name As String, ByVal batch As String)
        TestDb.Exec("insert into Items values (?,'Tablet','Acme',?,?,2,3,10,20,'','2027/01/01')", no, name, batch)
    End Sub

    ''' <summary>Shows the item list and, given a row, clicks that row.</summary>
    Private Shared Function ShowItems(Optional ByVal row As Integer = -1) As GarvoVia.frmItems
        Dim items = MyProject.Forms.frmItems
        items.Show()
        ' The default of -1 shows the list without clicking any row.
        If row >= 0 Then ClickRow(items.dgrdItems, row)
        Return items
    End Function

    <Fact>
    Public Sub AddNewInsertsTheItemsWithTheirStockValueAndRefillsTheList()
        TestDb.Exec("insert into ItemTypes values (1,'Tablet',''), (2,'Syrup','')")
        TestDb.Exec("insert into Manufacturer values (1,'Acme','Springfield'), (2,'Zenith','Shelbyville')")
        Dialogs.Answer = DialogResult.Yes
        Dim items = ShowItems()
        For Each no In {1, 2}
            Dialogs.WhenShown(Of GarvoVia.frmItemsAdd)(
                Sub(f)
                    f.txtItemNo.Text = no
                    f.cmbItemType.Text = "Syrup"
                    f.cmbCompany.Text = "Zenith"
                    f.txtName.Text = "Cough " & no
                    f.txtBatchNo.Text = "B" & no
                    f.txtCostPrice.Text = "2.5"
                    f.txtSellingPrice.Text = "4"
                    ' Quantities of 40 and 80 at a cost of 2.5 give the stock values 2.5*40=100
                    ' and 2.5*80=200 in the expected rows.
                    f.txtQtyAvailable.Text = 40 * no
                    f.txtAdditionalNotes.Text = "Cold"
                    f.txtExpiryDate.Text = "2027/03/01"
                    f.btnSave.PerformClick()
                End Sub)
            items.btnAddNew.PerformClick()
        Next
        Assert.Equal({"1,Syrup,Zenith,Cough 1,B1,2.5,4,40,100,Cold,2027/03/01", "2,Syrup,Zenith,Cough 2,B2,2.5,4,80,200,Cold,2027/03/01"},
                     Rows("select * from Items order by ItemNo"))
        ' The list is refilled after each save, so it shows both new items.
        Assert.Equal({"1", "2"}, Column(items.dgrdItems, "ItemNoDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub TheLiveSearchesNarrowTheListAndShowAllShowsEveryItem()
        AddRow(1, "Aspirin", "A10")
        AddRow(2, "Amoxicillin", "B20")
        AddRow(12, "Cough", "B21")
        Dim items = ShowItems()
        Dim shown = Function() Column(items.dgrdItems, "ItemNoDataGridViewTextBoxColumn")
        ' Each box filters on its own field alone. ItemNo 1 matches 1 and 12; the name am matches
        ' only Amoxicillin, item 2, though it is not in the ItemNo result; and batch B2 matches
        ' B20 and B21.
        items.txtItemNo.Text = "1"
        Assert.Equal({"1", "12"}, shown())
        items.txtName.Text = "am"
        Assert.Equal({"2"}, shown())
        items.txtBatchNo.Text = "B2"
        Assert.Equal({"2", "12"}, shown())
        items.btnShowAll.PerformClick()
        Assert.Equal({"1", "2", "12"}, shown())
    End Sub

    <Fact>
    Public Sub EditingPriceAndQuantitySavesTheStockValueThatFollowsAndKeepsTheExpiryDate()
        AddRow(1, "Aspirin", "A10")
        Dialogs.Answer = DialogResult.Yes
        Dim items = ShowItems(0)
        Dialogs.WhenShown(Of GarvoVia.frmItemsEdit)(
            Sub(f)
                f.txtCostPrice.Text = "2.5"
                f.txtQtyAvailable.Text = "40"
                ' btnCalculate is raised directly and is expected to work out the stock value
                ' 2.5*40=100 before Save.
                Raise(f.btnCalculate, "OnClick")
                f.btnSave.PerformClick()
            End Sub)
        Raise(items.dgrdItems, "OnDoubleClick")
        ' The expiry date, which the edit leaves alone, is still 2027/01/01.
        Assert.Equal("Aspirin|2.5|40|100|2027/01/01", String.Join("|", TestDb.Query("select MedicineName, CostPrice, QtyAvailable, StockValue, ExpiryDate from Items").Rows(0).ItemArray))
        Assert.Equal({"100"}, Column(items.dgrdItems, "StockValueDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedItemOnlyOnceConfirmed()
        AddRow(1, "Aspirin", "A10")
        AddRow(2, "Cough", "B20")
        ' Row 1 is item 2, Cough, the one deleted once Yes is given.
        Dim items = ShowItems(1)
        Dialogs.Answer = DialogResult.No
        items.btnDelete.PerformClick()
        Assert.Equal(2, TestDb.Query("select * from Items").Rows.Count)
        Dialogs.Answer = DialogResult.Yes
        items.btnDelete.PerformClick()
        Assert.Equal({"1"}, Column(items.dgrdItems, "ItemNoDataGridViewTextBoxColumn"))
        Assert.Equal(1, TestDb.Query("select * from Items").Rows.Count)
        ' Indexes 2 and 3 come from the confirmed attempt: its question and its result.
        Assert.Contains("Are You Sure To Delete", Dialogs.Messages(2))
        Assert.Equal("The Record has Been Deleted Successfully", Dialogs.Messages(3))
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedOpenTheViewersWithTheirRows()
        AddRow(1, "Aspirin", "A10")
        AddRow(2, "Cough", "B20")
        MyProject.Forms.frmMain.Show()
        Dim items = ShowItems(1)
        items.PrintAllToolStripMenuItem.PerformClick()
        items.PrintSelectedToolStripMenuItem.PerformClick()
        Ui.Pump(200)
        ' Each viewer must hold exactly one grid, and its ItemNo column gives the printed items:
        ' both items for Print All, only item 2 for the selected row 1.
        Dim printed = Function(viewer As Control) Column(viewer.Controls.OfType(Of DataGridView)().Single(), "ItemNo")
        Assert.True(MyProject.Forms.frmReportsViewerItemsAll.Visible)
        Assert.Equal({"1", "2"}, printed(MyProject.Forms.frmReportsViewerItemsAll.CrystalReportViewer1))
        Assert.True(MyProject.Forms.frmReportsViewerItems.Visible)
        Assert.Equal({"2"}, printed(MyProject.Forms.frmReportsViewerItems.CrystalReportViewer1))
    End Sub

    <Fact>
    Public Sub AnUnregisteredCopyWithFiveItemsShowsTheTrialAndActivationInsteadOfTheAddForm()
        ' The False argument means no error is raised when the key is already missing.
        Registry.LocalMachine.DeleteSubKeyTree("Software\AppSecurity", False)
        For no = 1 To 4
            AddRow(no, "Item", "B")
        Next
        Dim opened As New List(Of String)
        ' Each CloseWhenShown adds the form's name to opened when that form appears.
        CloseWhenShown(Of GarvoVia.frmItemsAdd)(opened)
        Dim items = ShowItems()
        items.btnAddNew.PerformClick()
        ' With four items the add form opens as usual.
        Assert.Equal({"frmItemsAdd"}, opened)

        AddRow(5, "Item", "B")
        CloseWhenShown(Of GarvoVia.frmItemsAdd)(opened)
        CloseWhenShown(Of GarvoVia.frmTrial)(opened)
        CloseWhenShown(Of GarvoVia.frmActivate)(opened)
        ' With the fifth item the click opens the trial and activation forms but not the add form.
        ' Opened gains only frmTrial and frmActivate, since its first entry comes from the earlier
        ' click.
        items.btnAddNew.PerformClick()
        Assert.Equal({"frmItemsAdd", "frmTrial", "frmActivate"}, opened)
    End Sub
End Class
