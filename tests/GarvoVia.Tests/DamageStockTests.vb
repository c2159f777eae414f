''' <summary>Damaged stock: record, edit, delete and print adjustments through the forms.</summary>
Public Class DamageStockTests
    Inherits FormsTest

    ''' <summary>
    ''' Seeds adjustment 10001 (Broken, one item of 3 Aspirin) and adjustment 10002 (Expired, one
    ''' item of 2 Cough, reason Leaked), then opens the list with both.
    ''' </summary>
    Private Function OpenListOfTwo() As GarvoVia.frmDamageStock
        TestDb.Exec("insert into DamageStock values (10001,'2026/01/02','Broken','admin')")
        TestDb.Exec("insert into DamageStock values (10002,'2026/01/03','Expired','admin')")
        TestDb.Exec("insert into DamageStockItem values (10001,1,'Aspirin',3,'-')")
        TestDb.Exec("insert into DamageStockItem values (10002,2,'Cough',2,'Leaked')")
        Dialogs.Answer = DialogResult.Yes
        MyProject.Forms.frmDamageStock.Show()
        Return MyProject.Forms.frmDamageStock
    End Function

    <Fact>
    Public Sub RecordingOffersTheNextNumberLowersEachItemsStockAndListsTheAdjustment()
        ' Columns run ItemNo, type, company, name, batch, cost, selling price, quantity, stock
        ' value, notes, expiry. Item 1 has cost 2, quantity 10 and value 20; item 2 has cost 4,
        ' quantity 5 and value 20.
        TestDb.Exec("insert into Items values (1,'Tablet','Acme','Aspirin','B1',2,3,10,20,'','2027/01/01')")
        TestDb.Exec("insert into Items values (2,'Syrup','Acme','Cough','B2',4,6,5,20,'','2027/01/01')")
        Dialogs.Answer = DialogResult.Yes
        Dim list = MyProject.Forms.frmDamageStock
        list.Show()
        Dim offered As New List(Of String)
        ' Each pair is the damage for row 0 (Aspirin) and row 1 (Cough) of one adjustment. Aspirin
        ' falls 10-3-1=6, with value 6*2=12, and Cough falls 5-2-1=2, with value 2*4=8.
        For Each damaged In {({"3", "2"}), ({"1", "1"})}
            ' Registered before btnAddNew is clicked at the end of the loop, since that click
            ' opens the add form this handler fills.
            Dialogs.WhenShown(Of GarvoVia.frmDamageStockAdd)(
                Sub(f)
                    offered.Add(f.txtAdjustmentId.Text)
                    For row = 0 To 1
                        ' Each item is picked by clicking txtItemNo and then its row in
                        ' dgrdSelectItems, where row 0 is Aspirin and row 1 is Cough.
                        Raise(f.txtItemNo, "OnClick")
                        ClickRow(f.dgrdSelectItems, row)
                        f.txtQtyDamage.Text = damaged(row)
                        f.btnAdd.PerformClick()
                    Next
                    f.txtDescription.Text = "Box " & damaged(0)
                    f.btnSave.PerformClick()
                End Sub)
            list.btnAddNew.PerformClick()
        Next

        ' With no adjustments stored before, the form offers 10001, and after that one is saved it
        ' offers 10002.
        Assert.Equal({"10001", "10002"}, offered)
        Assert.Equal({"6", "2"}, Rows("select QtyAvailable from Items order by ItemNo"))
        Assert.Equal({"12", "8"}, Rows("select StockValue from Items order by ItemNo"))
        Assert.Equal({"Aspirin 3 -", "Cough 2 -"}, Rows("select MedicineName||' '||DamageQty||' '||Reason from DamageStockItem where ItemAdjustmentId=10001"))
        ' Only the second adjustment's description is checked here: Box 1, taken from damaged(0),
        ' with today's date.
        Assert.Equal({Format(Now, "yyyy/MM/dd") & " Box 1"}, Rows("select AdjustmentDate||' '||Description from DamageStock where AdjustmentId=10002"))
        Assert.Equal({"10001", "10002"}, Column(list.dgrdItems, 0))
    End Sub

    <Fact>
    Public Sub TheItemIsFoundAsItsNumberIsTypedAndMoreThanItsStockIsRefused()
        TestDb.Exec("insert into Items values (2,'Syrup','Acme','Cough','B2',4,6,5,20,'','2027/01/01')")
        Dialogs.Answer = DialogResult.Yes
        Dim list = MyProject.Forms.frmDamageStock
        list.Show()
        Dim found As String() = Nothing
        Dialogs.WhenShown(Of GarvoVia.frmDamageStockAdd)(
            Sub(f)
                ' Nothing here saves, so the form is closed by hand; Finally closes it even when a
                ' step throws.
                Try
                    ' A key press of 2 in txtItemNo is enough to list item 2, and column 2 of the
                    ' grid holds its name.
                    Raise(f.txtItemNo, "OnKeyPress", New KeyPressEventArgs("2"c))
                    found = Column(f.dgrdSelectItems, 2)
                    ClickRow(f.dgrdSelectItems, 0)
                    ' A damage of 6 is one more than the 5 in stock, so Add is refused with a
                    ' message and nothing is written.
                    f.txtQtyDamage.Text = "6"
                    f.btnAdd.PerformClick()
                Finally
                    f.Close()
                End Try
            End Sub)
        list.btnAddNew.PerformClick()

        Assert.Equal({"Cough"}, found)
        Assert.Contains("Damage Qty. Is Not Valid For The Stock In Hand.", Dialogs.Messages)
        Assert.Equal({"5"}, Rows("select QtyAvailable from Items"))
        Assert.Empty(Rows("select * from DamageStockItem"))
    End Sub

    <Fact>
    Public Sub DoubleClickOpensTheAdjustmentAndSaveWritesItBack()
        Dim list = OpenListOfTwo()
        Dim shown As String = Nothing
        Dialogs.WhenShown(Of GarvoVia.frmDamageStockEdit)(
            Sub(f)
                ' Read as the edit form opens, to show that it loaded adjustment 10002 from row 1.
                shown = String.Join("|", f.txtAdjustmentId.Text, f.txtDate.Text, f.txtDescription.Text, f.txtEnteredBy.Text)
                f.txtDescription.Text = "Water damage"
                f.btnSave.PerformClick()
            End Sub)
        ClickRow(list.dgrdItems, 1, "OnDoubleClick")

        Assert.Equal("10002|2026/01/03|Expired|admin", shown)
        Assert.Equal({"Broken", "Water damage"}, Rows("select Description from DamageStock order by AdjustmentId"))
        ' Column 2 of the list is the description, refreshed after the save.
        Assert.Equal("Water damage", list.dgrdItems.Item(2, 1).Value)
    End Sub

    <Fact>
    Public Sub DeleteWantsASelectedRowAndAYesThenRemovesTheAdjustmentAndItsItems()
        Dim list = OpenListOfTwo()
        ' Nothing is selected yet, so this first Delete only brings the Please Select message.
        list.btnDelete.PerformClick()
        ClickRow(list.dgrdItems, 0)
        Dialogs.Answer = DialogResult.No
        list.btnDelete.PerformClick()
        Assert.Equal({"10001", "10002"}, Rows("select AdjustmentId from DamageStock"))

        Dialogs.Answer = DialogResult.Yes
        list.btnDelete.PerformClick()
        Assert.Equal({"10002"}, Rows("select AdjustmentId from DamageStock"))
        Assert.Equal({"10002"}, Rows("select ItemAdjustmentId from DamageStockItem"))
        ' With the Are You Sure questions left out, the three remaining messages come from the
        ' missing selection, the No and the Yes, in that order.
        Assert.Equal({"Please Select A Record First", "Delete Procedure Was Cancelled", "The Record has Been Deleted Successfully"},
                     Dialogs.Messages.Where(Function(m) Not m.Contains("Are You Sure")))
        Assert.Single(list.dgrdItems.Rows)
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowTheAdjustmentsInTheReportViewer()
        ' The viewer's first control, the store header, is expected to begin with this company
        ' name.
        MyProject.Forms.frmQuickLaunch.lblCompanyName.Text = "My Pharmacy"
        Dim list = OpenListOfTwo()
        list.PrintAllToolStripMenuItem.PerformClick()
        ClickRow(list.dgrdItems, 1)
        list.PrintSelectedToolStripMenuItem.PerformClick()

        ' Takes column 2 of each grid's table joined by commas, with the grids joined by
        ' semicolons. For 10002 that gives its Description, Expired, and its item's MedicineName,
        ' Cough.
        Dim tables = Function(viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer) String.Join(";",
            viewer.Controls.OfType(Of DataGridView)().Select(Function(g) String.Join(",", DirectCast(g.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r(2)))))
        Dim all = MyProject.Forms.frmReportsViewerDamageStockAll.CrystalReportViewer1
        Assert.StartsWith("My Pharmacy", all.Controls(0).Text)
        Assert.Equal("Broken,Expired", tables(all))
        Assert.Equal("Expired;Cough", tables(MyProject.Forms.frmReportsViewerDamageStock.CrystalReportViewer1))
        Assert.Empty(Dialogs.Messages)
    End Sub
End Class
