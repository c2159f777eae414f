Imports System.Data.OleDb

''' <summary>
''' Lists the customer categories; Delete works straight on the database and then refills the grid
''' from it.
''' </summary>
Public Class frmCustomerTypes
    'ConnectionString
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YourDatabasePassword")

    ' Creating A Private String "str" To Colect SQL Commands In It. 
    Dim str As String

    ' Creatig A Private Boolean Variable "Flag". This Variable Will Help Me To Test If The Field Was Clicked Or No.
    Dim Flag As Boolean

    Private Sub frmCustomerTypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each Fill replaces the table's rows instead of appending to
        ' them.
        Me.CustomerTypesTableAdapter.Fill(Me.PharmacyDataSet.CustomerTypes)
    End Sub
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        'Load Add Form.
        frmCustomerTypesAdd.ShowDialog()
    End Sub
    ''' <summary>
    ''' The form has no control box, so this button is its close path, and it closes only on Yes.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'creating variable for dialogue box buttons
        Dim result As MsgBoxResult
        'code fof dialogue box
        result = MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo, "GarvoVia")
        'if pressed then close
        If result = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
    Private Sub dgrdCustomerTypes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdCustomerTypes.CellContentClick

    End Sub
    Private Sub dgrdCustomerTypes_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdCustomerTypes.CellEnter

    End Sub
    ''' <summary>
    ''' Once set, Flag stays True for the life of the form, so one click anywhere on the grid
    ''' unlocks Delete.
    ''' </summary>
    Private Sub dgrdCustomerTypes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdCustomerTypes.Click

        'In The Following Line I Make My Boolean Variable "Flag=true". This Can define If A Cell Was Clicked Or No.
        Flag = True

    End Sub
    Private Sub dgrdCustomerTypes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdCustomerTypes.DoubleClick

        ' Creating An Integer Variable "n" And Put The Value Of The DataGridView Current Row Index In It.
        Dim n As Integer = dgrdCustomerTypes.CurrentRow.Index

        ' Putting The Appropriate Cell Value In Their Textboxes:
        frmCustomerTypesEdit.txtName.Text = dgrdCustomerTypes.Item(0, n).Value
        ' Column 0 is CustomerTypes and column 1 is AdditionalNotes, in the order the columns are
        ' added to the grid.
        frmCustomerTypesEdit.txtAdditionalNotes.Text = "" & dgrdCustomerTypes.Item(1, n).Value

        ' The text boxes are filled before ShowDialog so the edit form opens already showing the
        ' chosen row.
        frmCustomerTypesEdit.ShowDialog()

    End Sub

    ''' <summary>
    ''' The category name is the delete key, so every row sharing that name is removed.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            ' Creating An Integer Variable "n" And Put The Value Of The DataGridView Current Row Index In It.
            Dim n As Integer = If(dgrdCustomerTypes.CurrentRow Is Nothing, -1, dgrdCustomerTypes.CurrentRow.Index)

            ' Now I Have To Check If The Cell Already Clicked Or No:
            If Flag = True AndAlso n >= 0 Then

                ' Before And Single Delete Procedure I Put A Dialoge To Confirm Or Cancel The Operation:
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete Customer Types " & dgrdCustomerTypes.Item(0, n).Value & " Record?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
                    ' If The Confirmation Click Is Yes.
                    '-------------------------------------

                    ' Connect To The Database.
                    If conn.State = ConnectionState.Closed Then conn.Open()

                    ' Set The SQL Command Into The String.
                    str = "Delete from CustomerTypes where CustomerTypes=?"

                    ' Creating A Variable "comm" And Passing The Value Of "str" Command To It. 
                    Dim comm As New OleDbCommand(str, conn)
                    ' OLE DB binds by position to the ?, so the parameter name does not matter,
                    ' only its order; the "" & turns the cell value into a string.
                    comm.Parameters.AddWithValue("@CustomerTypes", "" & dgrdCustomerTypes.Item(0, n).Value)

                    ' Execute SQL Statment.
                    comm.ExecuteNonQuery()

                    ' Showing A Msgbox To Confirm The Operation Success.
                    MsgBox("The Record Deleted Successfully", MsgBoxStyle.Information, "GarvoVia")
                    'Refreshning Customer Types Table
                    Me.CustomerTypesTableAdapter.Fill(Me.PharmacyDataSet.CustomerTypes)
                    ' End Of Operation.
                    '------------------
                Else
                    ' Rollback The Delete Procedure If The Msgbox Returned "No".
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation, "GarvoVia")
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If

        Catch ex As Exception
            ' Catching Any Error And Showing A Msgbox For It.
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try

    End Sub
End Class
