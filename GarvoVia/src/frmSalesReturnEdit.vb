Imports System.Data.OleDb
''' <summary>
''' Edits one SalesReturn row keyed by txtSalesReturnNo; Save writes each field back, reloads
''' frmSalesReturn's SalesReturn table and closes the form.
''' </summary>
Public Class frmSalesReturnEdit
    ''' <summary>
    ''' Opened lazily by Save and released in FormClosed; every save attempt on this form instance
    ''' shares it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Blanks only TextBoxes placed directly on the form; controls inside containers keep their
    ''' text, and an error from any single assignment is ignored.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        Dim o As Object
        For Each o In Me.Controls
            If TypeOf o Is TextBox Then
                o.Text = ""
            End If
        Next
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + " Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Thirteen ? markers are matched by position to the thirteen parameters below, and
                ' the @ names are only labels; SalesReturnNo stays last for the WHERE clause, so a
                ' new column needs its parameter added at the same position as its marker.
                str = "Update SalesReturn set ReturnDate=?,SalesNo=?,SalesDate=?,CustomerNo=?,CustomerName=?,Address=?,SoldBy=?,AmountReturn=?,Tax=?,AdditionalTax=?,TotalAmountReturn=?,Notes=? where SalesReturnNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@ReturnDate", txtDate.Text)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@SalesDate", txtSalesDate.Text)
                cmd.Parameters.AddWithValue("@CustomerNo", txtCustomerNo.Text)
                cmd.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@SoldBy", txtSoldBy.Text)
                ' Box names differ from column names here: txtAmount feeds AmountReturn,
                ' txtTotalAmount feeds TotalAmountReturn, and txtAdditionalNotes feeds Notes.
                cmd.Parameters.AddWithValue("@AmountReturn", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                cmd.Parameters.AddWithValue("@TotalAmountReturn", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@Notes", txtAdditionalNotes.Text)
                cmd.Parameters.AddWithValue("@SalesReturnNo", txtSalesReturnNo.Text)
                ' The affected-row count is not read; any run that doesn't throw goes on to the
                ' success message and the refresh.
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "GarvoVia")
                ' The refresh runs after the write and before this form closes, so
                ' frmSalesReturn's grid already shows the saved values.
                frmSalesReturn.SalesReturnTableAdapter.Fill(frmSalesReturn.PharmacyDataSet.SalesReturn)

                clearAllFields()
                Me.Close()
            Else
                ' Declining the prompt still clears and closes the form, dropping the unsaved
                ' edits.
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
                clearAllFields()
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors from Open, from type conversion or from the UPDATE land here, and the form
            ' stays open so the user can correct the fields and save again.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "GarvoVia")
        End Try
    End Sub

    ''' <summary>
    ''' Closes only on Yes; the question combines the full name shown on frmQuickLaunch with this
    ''' form's caption.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every close path, including the Me.Close calls in Save; Close on a connection that
    ''' is already closed does nothing.
    ''' </summary>
    Private Sub frmSalesReturnEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
