Imports System.Data.OleDb
''' <summary>
''' Adds one Vendor row built from the form's text boxes, reloads frmVendors's Vendor table and
''' closes the form.
''' </summary>
Public Class frmVendorsAdd
    ''' <summary>
    ''' One connection per form instance: Save opens it if it is closed, and FormClosed closes it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Blanks TextBoxes and ComboBoxes that are direct children of the form; an assignment that
    ''' raises an error is skipped by On Error Resume Next.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        Dim o As Object
        For Each o In Me.Controls
            If TypeOf o Is TextBox Or TypeOf o Is ComboBox Then
                o.Text = ""
            End If
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text + ", Are You Sure To Save The Record", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Without a column list, the eight values go to the table's columns in their
                ' defined order, so the parameters below must follow that order from VendorNo to
                ' PhoneNo and the table must have exactly eight columns.
                str = "Insert into Vendor values(?,?,?,?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@State", txtState.Text)
                cmd.Parameters.AddWithValue("@Zip", txtZip.Text)
                cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                ' If the insert fails, for example because Jet rejects the VendorNo or a value's
                ' type, control jumps to the Catch before the refresh, so frmVendors isn't
                ' reloaded and this form stays open.
                cmd.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information, "GarvoVia")
                frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyDataSet.Vendor)
                clearAllFields()
                Me.Close()
            Else
                ' No still clears the fields and closes the form without writing.
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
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

    ''' <summary>
    ''' Closes the connection however the form is closed, including the Me.Close calls in Save.
    ''' </summary>
    Private Sub frmVendorsAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
