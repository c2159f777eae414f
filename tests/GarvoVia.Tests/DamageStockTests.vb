Imports System.Reflection

''' <summary>Damaged stock: record, edit, delete and print adjustments through the forms.</summary>
Public Class DamageStockTests
    Inherits FormsTest

    ''' <summary>Raises a control's Click or DoubleClick as a mouse would (helper of this file).</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal handler As String)
        c.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub Pick(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Raise(grid, "OnClick")
    End Sub

    Private Shared Function Column(ByVal sql As String) As String
        Return String.Join(",", TestDb.Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r(0))))
    End Function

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
        TestDb.Exec("insert into Items values (1,'Tablet','Acme','Aspirin','B1',2,3,10,20,'','2027/01/01')")
        TestDb.Exec("insert into Items values (2,'Syrup','Acme','Cough','B2',4,6,5,20,'','2027/01/01')")
        Dialogs.Answer = DialogResult.Yes
        Dim list = MyProject.Forms.frmDamageStock
        list.Show()
        Dim offered As New List(Of String)
        For Each damaged In {({"3", "2"}), ({"1", "1"})}
            Dialogs.WhenShown(Of GarvoVia.frmDamageStockAdd)(
                Sub(f)
                    offered.Add(f.txtAdjustmentId.Text)
                    For row = 0 To 1
                        Raise(f.txtItemNo, "OnClick")
                        Pick(f.dgrdSelectItems, row)
                        f.txtQtyDamage.Text = damaged(row)
                        f.btnAdd.PerformClick()
                    Next
                    f.txtDescription.Text = "Box " & damaged(0)
                    f.btnSave.PerformClick()
                End Sub)
            list.btnAddNew.PerformClick()
        Next

        Assert.Equal({"10001", "10002"}, offered)
        Assert.Equal("6,2", Column("select QtyAvailable from Items order by ItemNo"))
        Assert.Equal("12,8", Column("select StockValue from Items order by ItemNo"))
        Assert.Equal("Aspirin 3 -,Cough 2 -", Column("select MedicineName||' '||DamageQty||' '||Reason from DamageStockItem where ItemAdjustmentId=10001"))
        Assert.Equal(Format(Now, "yyyy/MM/dd") & " Box 1", Column("select AdjustmentDate||' '||Description from DamageStock where AdjustmentId=10002"))
        Assert.Equal({"10001", "10002"}, list.dgrdItems.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
    End Sub

    <Fact>
    Public Sub DoubleClickOpensTheAdjustmentAndSaveWritesItBack()
        Dim list = OpenListOfTwo()
        Dim shown As String = Nothing
        Dialogs.WhenShown(Of GarvoVia.frmDamageStockEdit)(
            Sub(f)
                shown = String.Join("|", f.txtAdjustmentId.Text, f.txtDate.Text, f.txtDescription.Text, f.txtEnteredBy.Text)
                f.txtDescription.Text = "Water damage"
                f.btnSave.PerformClick()
            End Sub)
        list.dgrdItems.CurrentCell = list.dgrdItems.Rows(1).Cells(0)
        Raise(list.dgrdItems, "OnDoubleClick")

        Assert.Equal("10002|2026/01/03|Expired|admin", shown)
        Assert.Equal("Broken,Water damage", Column("select Description from DamageStock order by AdjustmentId"))
        Assert.Equal("Water damage", list.dgrdItems.Item(2, 1).Value)
    End Sub

    <Fact>
    Public Sub DeleteWantsASelectedRowAndAYesThenRemovesTheAdjustmentAndItsItems()
        Dim list = OpenListOfTwo()
        list.btnDelete.PerformClick()
        Pick(list.dgrdItems, 0)
        Dialogs.Answer = DialogResult.No
        list.btnDelete.PerformClick()
        Assert.Equal("10001,10002", Column("select AdjustmentId from DamageStock"))

        Dialogs.Answer = DialogResult.Yes
        list.btnDelete.PerformClick()
        Assert.Equal("10002", Column("select AdjustmentId from DamageStock"))
        Assert.Equal("10002", Column("select ItemAdjustmentId from DamageStockItem"))
        Assert.Equal({"Please Select A Record First", "Delete Procedure Was Cancelled", "The Record has Been Deleted Successfully"},
                     Dialogs.Messages.Where(Function(m) Not m.Contains("Are You Sure")))
        Assert.Single(list.dgrdItems.Rows)
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowTheAdjustmentsInTheReportViewer()
        MyProject.Forms.frmQuickLaunch.lblCompanyName.Text = "My Pharmacy"
        Dim list = OpenListOfTwo()
        list.PrintAllToolStripMenuItem.PerformClick()
        Pick(list.dgrdItems, 1)
        list.PrintSelectedToolStripMenuItem.PerformClick()

        Dim tables = Function(viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer) String.Join(";",
            viewer.Controls.OfType(Of DataGridView)().Select(Function(g) String.Join(",", DirectCast(g.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r(2)))))
        Dim all = MyProject.Forms.frmReportsViewerDamageStockAll.CrystalReportViewer1
        Assert.StartsWith("My Pharmacy", all.Controls(0).Text)
        Assert.Equal("Broken,Expired", tables(all))
        Assert.Equal("Expired;Cough", tables(MyProject.Forms.frmReportsViewerDamageStock.CrystalReportViewer1))
        Assert.Empty(Dialogs.Messages)
    End Sub
End Class
