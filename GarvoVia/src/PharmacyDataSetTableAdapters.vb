Imports System.Data.OleDb

Namespace PharmacyDataSetTableAdapters

    ''' <summary>
    ''' What the table adapters share: each reads and writes the table its name begins with
    ''' (ItemsTableAdapter: Items) through the program's connection string. Rows are keyed by
    ''' their table's first column.
    ''' </summary>
    Public MustInherit Class PharmacyTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' When True, which is the default, Fill empties the table first, so a refill replaces its
        ''' rows. When False, fetched rows are added to what the table already holds;
        ''' DataAdapter.Fill refreshes rows with a matching primary key only if the table defines
        ''' one, and otherwise appends duplicates.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property TableName As String
            Get
                ' The name comes from the runtime type, so every subclass gets its table from its
                ' own class name. For example, "VendorTypesTableAdapter" minus "TableAdapter"
                ' gives "VendorTypes". A new table needs only an empty subclass whose name is the
                ' table name followed by TableAdapter.
                Return Me.GetType().Name.Replace("TableAdapter", "")
            End Get
        End Property

        ''' <summary>
        ''' Returns the count that DataAdapter.Fill reports, which is the number of rows added or
        ''' refreshed.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            ' The data adapter opens the closed connection for the query and closes it again. The
            ' Using block disposes both objects, so no connection stays open after Fill returns.
            Using conn As New OleDbConnection(My.Settings.PharmacyConnectionString), da As New OleDbDataAdapter("SELECT * FROM " & TableName, conn)
                Return da.Fill(dataTable)
            End Using
        End Function

        ''' <summary>Writes back the rows of dataTable that are in the given state.</summary>
        Friend Function Update(ByVal dataTable As DataTable, ByVal state As DataRowState, ByVal conn As OleDbConnection) As Integer
            ' Names are bracketed so that column names with spaces or reserved words still parse.
            ' They follow the table's column order, which is also the order of row.ItemArray. This
            ' matters because OLE DB binds "?" markers by position, not by name.
            Dim names() As String = dataTable.Columns.Cast(Of DataColumn)().Select(Function(c) "[" & c.ColumnName & "]").ToArray()
            Dim sql As String
            If state = DataRowState.Added Then
                ' For a table T with columns A and B this gives "INSERT INTO T ([A], [B]) VALUES
                ' (?, ?)".
                sql = "INSERT INTO " & TableName & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "?")) & ")"
            ElseIf state = DataRowState.Modified Then
                ' Every column is set, the key included. The row is matched on the first column,
                ' whose value is bound from the Original version further down, so a row whose key
                ' was edited still finds its stored record. For columns A and B this gives "UPDATE
                ' T SET [A]=?, [B]=? WHERE [A]=?".
                sql = "UPDATE " & TableName & " SET " & String.Join(", ", names.Select(Function(n) n & "=?")) & " WHERE " & names(0) & "=?"
            Else
                ' Any state other than Added or Modified lands here. UpdateAll passes only Deleted
                ' to this branch.
                sql = "DELETE FROM " & TableName & " WHERE " & names(0) & "=?"
            End If
            Dim count As Integer = 0
            For Each row As DataRow In dataTable.Rows
                ' Rows in other states are skipped. This lets the caller run one state at a time
                ' across all tables.
                If row.RowState <> state Then Continue For
                Dim cmd As New OleDbCommand(sql, conn)
                ' The current values of a deleted row cannot be read, so a deleted row binds only
                ' its key. Added and modified rows bind every current value in column order.
                If state <> DataRowState.Deleted Then
                    For Each value As Object In row.ItemArray
                        cmd.Parameters.AddWithValue("?", value)
                    Next
                End If
                ' This is the "?" in the WHERE clause. It takes the first column's value as it was
                ' when the row was loaded or last accepted.
                If state <> DataRowState.Added Then cmd.Parameters.AddWithValue("?", row(0, DataRowVersion.Original))
                ' count adds up the rows the database reports as affected, not the rows visited. A
                ' modified row whose original key matches nothing adds 0.
                count += cmd.ExecuteNonQuery()
            Next
            Return count
        End Function
    End Class

    Public Class CustomerTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class CustomerTypesTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class DamageStockTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class DamageStockItemTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class ItemsTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class ItemTypesTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class ManufacturerTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class PurchaseTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class PurchaseItemTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class PurchaseOrderTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class PurchaseOrderItemTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class PurchaseReturnTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class PurchaseReturnItemTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class SalesTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class SalesItemTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class SalesReturnTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class SalesReturnItemTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class StoreInfoTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class TaxGroupTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class UserAccountTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class VendorTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    Public Class VendorTypesTableAdapter
        Inherits PharmacyTableAdapter
    End Class

    ''' <summary>Writes back the changes of a PharmacyDataSet through the adapters set on it.</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ''' <summary>
        ''' Left unset, this is InsertUpdateDelete, the enum's zero value.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property CustomerTableAdapter As CustomerTableAdapter
        Public Property CustomerTypesTableAdapter As CustomerTypesTableAdapter
        Public Property DamageStockTableAdapter As DamageStockTableAdapter
        Public Property DamageStockItemTableAdapter As DamageStockItemTableAdapter
        Public Property ItemsTableAdapter As ItemsTableAdapter
        Public Property ItemTypesTableAdapter As ItemTypesTableAdapter
        Public Property ManufacturerTableAdapter As ManufacturerTableAdapter
        Public Property PurchaseTableAdapter As PurchaseTableAdapter
        Public Property PurchaseItemTableAdapter As PurchaseItemTableAdapter
        Public Property PurchaseOrderTableAdapter As PurchaseOrderTableAdapter
        Public Property PurchaseOrderItemTableAdapter As PurchaseOrderItemTableAdapter
        Public Property PurchaseReturnTableAdapter As PurchaseReturnTableAdapter
        Public Property PurchaseReturnItemTableAdapter As PurchaseReturnItemTableAdapter
        Public Property SalesTableAdapter As SalesTableAdapter
        Public Property SalesItemTableAdapter As SalesItemTableAdapter
        Public Property SalesReturnTableAdapter As SalesReturnTableAdapter
        Public Property SalesReturnItemTableAdapter As SalesReturnItemTableAdapter
        Public Property StoreInfoTableAdapter As StoreInfoTableAdapter
        Public Property TaxGroupTableAdapter As TaxGroupTableAdapter
        Public Property UserAccountTableAdapter As UserAccountTableAdapter
        Public Property VendorTableAdapter As VendorTableAdapter
        Public Property VendorTypesTableAdapter As VendorTypesTableAdapter

        ''' <summary>
        ''' Writes the added, changed and deleted rows of the set adapters' tables in one
        ''' transaction, in UpdateOrder's order; returns the number of rows written.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As PharmacyDataSet) As Integer
            ' Adapters that are Nothing are dropped, so only tables with an adapter set are
            ' written and later accepted. The array order is the table order used within each
            ' state pass.
            Dim adapters As List(Of PharmacyTableAdapter) = New PharmacyTableAdapter() {CustomerTableAdapter, CustomerTypesTableAdapter, DamageStockTableAdapter, DamageStockItemTableAdapter, ItemsTableAdapter, ItemTypesTableAdapter, ManufacturerTableAdapter, PurchaseTableAdapter, PurchaseItemTableAdapter, PurchaseOrderTableAdapter, PurchaseOrderItemTableAdapter, PurchaseReturnTableAdapter, PurchaseReturnItemTableAdapter, SalesTableAdapter, SalesItemTableAdapter, SalesReturnTableAdapter, SalesReturnItemTableAdapter, StoreInfoTableAdapter, TaxGroupTableAdapter, UserAccountTableAdapter, VendorTableAdapter, VendorTypesTableAdapter}.Where(Function(a) a IsNot Nothing).ToList()
            Dim states() As DataRowState = {DataRowState.Added, DataRowState.Modified, DataRowState.Deleted}
            ' Deletes run last in both orders. With the default, the added rows of every table are
            ' written first, then every table's modified rows, then every table's deletes.
            If UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then states = {DataRowState.Modified, DataRowState.Added, DataRowState.Deleted}
            Dim count As Integer = 0
            Using conn As New OleDbConnection(My.Settings.PharmacyConnectionString)
                conn.Open()
                ' If any Update throws, Commit is skipped and disposing the uncommitted
                ' transaction rolls it back. The exception also leaves the method before
                ' AcceptChanges runs, so the rows keep their states and can be written again.
                Using transaction As Common.DbTransaction = conn.BeginTransaction()
                    For Each state As DataRowState In states
                        For Each adapter As PharmacyTableAdapter In adapters
                            ' The data set must contain a table whose name equals the adapter's
                            ' TableName.
                            count += adapter.Update(dataSet.Tables(adapter.TableName), state, conn)
                        Next
                    Next
                    transaction.Commit()
                End Using
            End Using
            ' This runs only after Commit. AcceptChanges marks the rows Unchanged and removes the
            ' deleted ones, so a second UpdateAll does not write them again.
            adapters.ForEach(Sub(a) dataSet.Tables(a.TableName).AcceptChanges())
            Return count
        End Function
    End Class

End Namespace
