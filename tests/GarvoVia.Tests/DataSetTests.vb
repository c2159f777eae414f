Imports System.Globalization
Imports GarvoVia.PharmacyDataSetTableAdapters

''' <summary>PharmacyDataSet and its table adapters over the database made from Pharmacy.sql.</summary>
Public Class DataSetTests
    Inherits FormsTest

    ''' <summary>
    ''' Renders name=value for the first values.Length columns, each value first converted to its
    ''' column's type with the invariant culture. A value given as a Double and read back as a
    ''' Decimal, say 2.5, then prints as 2.5 on both sides.
    ''' </summary>
    Private Shared Function Describe(ByVal table As DataTable, ByVal values() As Object) As String
        Return String.Join("; ", table.Columns.Cast(Of DataColumn)().Take(values.Length).Select(
            Function(c) c.ColumnName & "=" & Convert.ToString(Convert.ChangeType(values(c.Ordinal), c.DataType, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)))
    End Function

    <Fact>
    Public Sub EveryAdapterFillsItsTableWithTheRowPutInTheDatabase()
        ' A fresh dataset, so every typed table starts empty before its Fill.
        Dim ds As New GarvoVia.PharmacyDataSet
        ' Per table: the typed table, its adapter, then one row in the dataset's column order.
        Dim rows As Object()() = {
            New Object() {ds.Customer, New CustomerTableAdapter, 1, "Retail", "Ann Lee", "Road 1", "Springfield", "State", "10001", "Country", "555-0102"},
            New Object() {ds.CustomerTypes, New CustomerTypesTableAdapter, "Retail", "Walk-in"},
            New Object() {ds.DamageStock, New DamageStockTableAdapter, 1, "2026/12/01", "Broken bottles", "admin"},
            New Object() {ds.DamageStockItem, New DamageStockItemTableAdapter, 1, 2, "Aspirin", 3, "Broken"},
            New Object() {ds.Items, New ItemsTableAdapter, 1, "Tablet", "Acme Labs", "Aspirin", "B1", 2.5, 3.5, 10, 25.5, "Keep cool", "2027/01/31"},
            New Object() {ds.ItemTypes, New ItemTypesTableAdapter, 1, "Tablet", "Solid"},
            New Object() {ds.Manufacturer, New ManufacturerTableAdapter, 1, "Acme Labs", "Springfield"},
            New Object() {ds.Purchase, New PurchaseTableAdapter, 1, "2026/12/01", 2, "Acme", "Road 2", 300.5, 15.5, 3.5, 1.5, 318},
            New Object() {ds.PurchaseItem, New PurchaseItemTableAdapter, 1, 2, "Aspirin", 3, 4.5, 13.5},
            New Object() {ds.PurchaseOrder, New PurchaseOrderTableAdapter, 1, "2026/12/05", 2, "Acme", "Road 2", "Monthly order"},
            New Object() {ds.PurchaseOrderItem, New PurchaseOrderItemTableAdapter, 1, 2, "Aspirin", 30},
            New Object() {ds.PurchaseReturn, New PurchaseReturnTableAdapter, 1, "2026/12/04", 2, "2026/12/01", 3, "Acme", "Road 2", 40.5, 2.5, 0.5, 43, "Expired"},
            New Object() {ds.PurchaseReturnItem, New PurchaseReturnItemTableAdapter, 1, 2, "Aspirin", 3, 4.5, 13.5},
            New Object() {ds.Sales, New SalesTableAdapter, 1, "2026/12/02", "Retail", 2, "Ann Lee", "Road 1", "admin", 100.5, 5.5, 1.5, 2.5, 105},
            New Object() {ds.SalesItem, New SalesItemTableAdapter, 1, 2, "Acme Labs", "Aspirin", 3, 3.5, 10.5},
            New Object() {ds.SalesReturn, New SalesReturnTableAdapter, 1, "2026/12/03", 2, "2026/12/02", 3, "Ann Lee", "Road 1", "admin", 40.5, 2.5, 0.5, 43, "Damaged"},
            New Object() {ds.SalesReturnItem, New SalesReturnItemTableAdapter, 1, 2, "Acme Labs", "Aspirin", 3, 3.5, 10.5},
            New Object() {ds.StoreInfo, New StoreInfoTableAdapter, "My Pharmacy", "1 Main Street", "Suite 2", "Springfield", "State", "10001", "Country", "555-0100", "TIN-0001", "DL-0001", "VAT", 5.5, "Surcharge", 1.5, "store@example.com"},
            New Object() {ds.TaxGroup, New TaxGroupTableAdapter, 1, "VAT", 5.5, "Value added"},
            New Object() {ds.UserAccount, New UserAccountTableAdapter, "clerk", "Ann", "Lee", "Clerk", "Female", "ann@example.com", "secret"},
            New Object() {ds.Vendor, New VendorTableAdapter, 1, "Acme", "Road 2", "Springfield", "State", "20002", "Country", "555-0101"},
            New Object() {ds.VendorTypes, New VendorTypesTableAdapter, "Wholesale", "Bulk"}}
        ' One entry per table of the dataset, so a table with no row listed here makes this fail.
        Assert.Equal(ds.Tables.Count, rows.Length)
        For Each r As Object() In rows
            Dim table As DataTable = CType(r(0), DataTable)
            ' Skips the table and its adapter, leaving the values in column order.
            Dim values() As Object = r.Skip(2).ToArray()
            ' Emptied first, so the table holds exactly the one row inserted below.
            TestDb.Exec("delete from " & table.TableName)
            ' One ? per value, bound in order: CustomerTypes, with two values, gets values (?,?).
            TestDb.Exec("insert into " & table.TableName & " values (" & String.Join(",", values.Select(Function(v) "?")) & ")", values)
            ' Each adapter is filled into its own typed table through PharmacyTableAdapter's Fill.
            CType(r(1), PharmacyTableAdapter).Fill(table)
            Assert.Equal(1, table.Rows.Count)
            ' Both sides carry the table name, so a failure names the table. The inserted values
            ' and the filled row go through the same Describe, so only real differences show.
            Assert.Equal(table.TableName & ": " & Describe(table, values), table.TableName & ": " & Describe(table, table.Rows(0).ItemArray))
        Next
    End Sub
End Class
