Imports System.Data.OleDb
''' <summary>
''' This form inserts one CustomerTypes row from its two text boxes and refreshes the list shown on
''' frmCustomerTypes.
''' </summary>
Public Class frmCustomerTypesAdd
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YourDatabasePassword")
    Dim str As String
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are you Sure TO Save The Records ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                ' The connection is a form field. It stays open after the first save and is closed
                ' only in FormClosed.
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' With no column list, the table must have exactly two columns, name first and
                ' notes second.
                str = "insert into CustomerTypes values (?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtName.Text)
                cmd.Parameters.AddWithValue("?", txtAdditionalNotes.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information, "GarvoVia")
                ' Refilling the list form's table makes the new type appear there without
                ' reopening that form.
                frmCustomerTypes.CustomerTypesTableAdapter.Fill(frmCustomerTypes.PharmacyDataSet.CustomerTypes)
                ' Only text boxes placed directly on the form are cleared; controls inside
                ' containers are not in Me.Controls.
                For Each c As Control In Me.Controls
                    If TypeOf c Is TextBox Then c.Text = ""
                Next
                Me.Close()
            Else
                ' Answering No still closes the form without saving.
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation, "GarvoVia")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GarvoVia")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmCustomerTypesAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection that a save may have opened.
        conn.Close()
    End Sub
End Class
