Imports System.Data.OleDb
''' <summary>
''' This form inserts one Items row from its fields, keeping a stock value in step with cost times
''' quantity as those boxes are edited.
''' </summary>
Public Class frmItemsAdd
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Sub clearAllFields()
        On Error Resume Next
        Dim o As Object
        For Each o In Me.Controls
            ' Unlike the other add forms, this one also blanks combo boxes. Errors are skipped
            ' under On Error Resume Next.
            If TypeOf o Is TextBox Or TypeOf o Is ComboBox Then
                o.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' One handler serves both boxes, so editing either one recomputes the stock value. For
    ''' example, cost 2.5 and quantity 4 give "10". When either box is empty or not a number, CDbl
    ''' throws and the exception is swallowed, so the stock value keeps its previous text.
    ''' </summary>
    Private Sub txtCostPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged, txtQtyAvailable.TextChanged
        Try
            txtStockValue.Text = Val(CDbl(txtCostPrice.Text) * CDbl(txtQtyAvailable.Text))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' With no column list, the eleven values must follow the Items column order
                ' exactly, from item number through expiry date.
                str = "Insert into Items values (?,?,?,?,?,?,?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                ' The "@" names are labels only. OLE DB binds by position, so this call order is
                ' what matches the columns.
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@ItemTypes", cmbItemType.Text)
                cmd.Parameters.AddWithValue("@ManufactruerName", cmbCompany.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtName.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                cmd.Parameters.AddWithValue("@SellPrice", txtSellingPrice.Text)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyAvailable.Text)
                ' The stock value is saved as the box shows it. After an edit that did not parse,
                ' that is the last value that did.
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                ' The expiry date is passed as text; a value the column cannot take raises an
                ' error, which is shown, and no row is added.
                cmd.Parameters.AddWithValue("@ExpiryDate", txtExpiryDate.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' Refreshes the item list form so the new row appears there.
                frmItems.ItemsTableAdapter.Fill(frmItems.PharmacyDataSet.Items)
                clearAllFields()
                Me.Close()
            Else
                ' Answering No clears the fields and closes the form without saving.
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
                clearAllFields()
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
    Private Sub frmItemsAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the type and manufacturer tables that the combo boxes offer. The insert takes each
        ' combo box's text, so typed values are accepted as well.
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyDataSet.ItemTypes)
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyDataSet.Manufacturer)
    End Sub

    Private Sub frmItemsAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection opened by a save.
        conn.Close()
    End Sub
End Class
