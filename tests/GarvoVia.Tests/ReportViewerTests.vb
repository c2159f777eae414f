''' <summary>The reports: a report given its DataSet and set on a viewer form shows its rows.</summary>
Public Class ReportViewerTests
    Inherits FormsTest

    <Fact>
    Public Sub AReportSetOnAViewerShowsTheStoreHeaderAndTheReportRows()
        TestDb.Exec("insert into Customer values (1,'Retail','Ann','Road 1','Springfield','State','10001','Country','555-0001')")
        TestDb.Exec("insert into Customer values (2,'Retail','Bob','Road 2','Springfield','State','10001','Country','555-0002')")
        Dim ds As New DataSet
        ' Each query's table is renamed here; ReportScreenTests.Shown picks out the shown grids by
        ' these names.
        ds.Tables.Add(TestDb.Query("SELECT * FROM Customer"))
        ds.Tables(0).TableName = "Customer"
        ds.Tables.Add(TestDb.Query("SELECT * FROM StoreInfo"))
        ds.Tables(1).TableName = "StoreInfo"
        Dim report As New GarvoVia.rptCustomerAll
        report.SetDataSource(ds)

        Dim viewer = MyProject.Forms.frmReportsViewerCustomerAll
        viewer.CrystalReportViewer1.ReportSource = report
        viewer.Show()
        ' The viewer's controls are read only after Ui.Pump(200) has run.
        Ui.Pump(200)

        Dim shown = viewer.CrystalReportViewer1.Controls
        ' The header's first two lines, the store's name and its address, are joined by vbCrLf.
        Assert.StartsWith("My Pharmacy" & vbCrLf & "1 Main Street, Springfield", shown.OfType(Of Label)().First().Text)
        Dim grid = shown.OfType(Of DataGridView)().Single()
        Assert.True(grid.Visible)
        ' The names come back in the order the Customer query returned them.
        Assert.Equal({"Ann", "Bob"}, Column(grid, "CustomerName"))
    End Sub
End Class
