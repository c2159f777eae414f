' Shows and edits the store's details. On load, the form fills its text boxes from the first
' StoreInfo row and fills the TaxGroup table used by two hidden lookup grids. Clicking or typing
' in a tax field shows that field's grid, and clicking a grid row copies its name and rate back
' and hides the grid. Saving checks the required fields, asks for confirmation and then updates
' the row whose StoreName matches the company name on frmQuickLaunch. All queries share one
' connection, which is opened when first needed and closed when the form closes.
Imports System.Data.OleDb

Public Class frmStoreInfo

    ''' <summary>
    ''' One connection shared by every handler. Each handler opens it only if it is closed and
    ''' leaves it open, so it stays open until FormClosed.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pharmacy.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations; it becomes False as soon as any checked field is empty.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Returns True when at least one required field is empty, so callers go ahead only on False.
    ''' Address2 and the four tax fields are not checked.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True

        ' Every field is checked, not stopping at the first empty one, so all missing fields are
        ' highlighted at once. Resetting to White clears a highlight left by an earlier failed
        ' save.
        If txtCompanyName.Text = "" Then
            txtCompanyName.BackColor = Color.Silver
            Flag = False
        Else
            txtCompanyName.BackColor = Color.White
        End If

        If txtAddress.Text = "" Then
            txtAddress.BackColor = Color.Silver
            Flag = False
        Else
            txtAddress.BackColor = Color.White
        End If

        If txtCity.Text = "" Then
            txtCity.BackColor = Color.Silver
            Flag = False
        Else
            txtCity.BackColor = Color.White
        End If

        If txtState.Text = "" Then
            txtState.BackColor = Color.Silver
            Flag = False
        Else
            txtState.BackColor = Color.White
        End If

        If txtZip.Text = "" Then
            txtZip.BackColor = Color.Silver
            Flag = False
        Else
            txtZip.BackColor = Color.White
        End If

        If txtCountry.Text = "" Then
            txtCountry.BackColor = Color.Silver
            Flag = False
        Else
            txtCountry.BackColor = Color.White
        End If

        If txtPhone.Text = "" Then
            txtPhone.BackColor = Color.Silver
            Flag = False
        Else
            txtPhone.BackColor = Color.White
        End If

        If txtTinNo.Text = "" Then
            txtTinNo.BackColor = Color.Silver
            Flag = False
        Else
            txtTinNo.BackColor = Color.White
        End If

        If txtDrugLicenseNo.Text = "" Then
            txtDrugLicenseNo.BackColor = Color.Silver
            Flag = False
        Else
            txtDrugLicenseNo.BackColor = Color.White
        End If

        If txtEmail.Text = "" Then
            txtEmail.BackColor = Color.Silver
            Flag = False
        Else
            txtEmail.BackColor = Color.White
        End If

        ' The message is shown once, after all fields are checked, however many are empty.
        If Not Flag Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Not textfieldsValidations() is True only when all required fields have text.
            If Not textfieldsValidations() Then
                If MsgBox(frmQuickLaunch.lblFullName.Text + ", Are You Sure To Save The Company Details", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()

                    End If
                    ' OleDb placeholders are positional, so the AddWithValue calls below must
                    ' follow this exact order of question marks; the "@" names are ignored.
                    str = "Update StoreInfo Set StoreName=?,Address=?,Address2=?,City=?,State=?,Zip=?,Country=?,PhoneNo=?,TinNo=?,DrugLicense=?,Tax=?,TaxRate=?,AdditionalTax=?,AdditionalTaxRate=?,Email=? where StoreName=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@StoreName", txtCompanyName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Address2", txtAddress2.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@State", txtState.Text)
                    cmd.Parameters.AddWithValue("@Zip", txtZip.Text)
                    cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhone.Text)
                    cmd.Parameters.AddWithValue("@TinNo", txtTinNo.Text)
                    cmd.Parameters.AddWithValue("@DrugLicense", txtDrugLicenseNo.Text)
                    cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                    cmd.Parameters.AddWithValue("@TaxRate", txtTaxRate.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTaxRate", txtAdditionalTaxRate.Text)
                    cmd.Parameters.AddWithValue("@Email", txtEmail.Text)
                    ' Fills the sixteenth placeholder, the WHERE clause, so the row is found by
                    ' the old name shown on frmQuickLaunch. A new StoreName from txtCompanyName
                    ' can therefore replace it.
                    cmd.Parameters.AddWithValue("@OldStoreName", frmQuickLaunch.lblCompanyName.Text)
                    ' If no row has that old name, zero rows change and no error is raised, so the
                    ' form still closes.
                    cmd.ExecuteNonQuery()
                    Me.Close()
                Else
                    ' Answering No leaves the database unchanged and the form open.
                    MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmStoreInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both lookup grids start hidden and appear only when their tax field is clicked or typed
        ' in.
        Me.TaxGroupTableAdapter.Fill(Me.PharmacyDataSet.TaxGroup)
        Me.dgrdTax.Visible = False
        Me.dgrdAdditionalTax.Visible = False

        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from StoreInfo"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Only the first row is read, and columns are taken by position 0 to 14, so the
            ' StoreInfo column order must match this mapping. An empty table or a null column
            ' in a required field throws here, and any fields not yet filled stay blank.
            txtCompanyName.Text = dt.Rows(0).Item(0)
            txtAddress.Text = dt.Rows(0).Item(1)
            ' ToString turns a null Address2 or tax column into empty text, whereas a direct
            ' assignment of a null value throws.
            txtAddress2.Text = dt.Rows(0).Item(2).ToString()
            txtCity.Text = dt.Rows(0).Item(3)
            txtState.Text = dt.Rows(0).Item(4)
            txtZip.Text = dt.Rows(0).Item(5)
            txtCountry.Text = dt.Rows(0).Item(6)
            txtPhone.Text = dt.Rows(0).Item(7)
            txtTinNo.Text = dt.Rows(0).Item(8)
            txtDrugLicenseNo.Text = dt.Rows(0).Item(9)

            txtTax.Text = dt.Rows(0).Item(10).ToString()
            txtTaxRate.Text = dt.Rows(0).Item(11).ToString()
            txtAdditionalTax.Text = dt.Rows(0).Item(12).ToString()
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(13).ToString()

            txtEmail.Text = dt.Rows(0).Item(14)
        Catch ex As Exception
            ' Any failure, including an empty StoreInfo table, ends up here, and the fields loaded
            ' before the failing column keep their values.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closing needs confirmation; No keeps the form and its edits.
        If MsgBox("" + frmQuickLaunch.lblFullName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo, "GarvoVia") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub TaxGroupBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' EndEdit commits the row being edited to the dataset before UpdateAll, so that row is
        ' included in the write to the database.
        Me.Validate()
        Me.TaxGroupBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PharmacyDataSet)

    End Sub

    ''' <summary>
    ''' Refreshes TaxGroup from the database each time, so tax groups added elsewhere appear.
    ''' </summary>
    Private Sub txtTax_Click(sender As Object, e As EventArgs) Handles txtTax.Click
        Me.dgrdTax.Visible = True
        Me.TaxGroupTableAdapter.Fill(Me.PharmacyDataSet.TaxGroup)
    End Sub

    Private Sub txtTax_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTax.KeyPress
        ' KeyPress runs before the typed character reaches Text, so the lookup uses the text
        ' with the key just pressed.
        If Not Asc(e.KeyChar) = 0 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' This is an equality match on the whole text, not a prefix match, so the grid
                ' stays empty until a full tax name is typed.
                Dim da As New OleDbDataAdapter("Select * from TaxGroup where TaxName=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@TaxName", TextAfterKey(txtTax, e.KeyChar))
                Dim ds As New DataSet
                da.Fill(ds, "TaxGroup")
                ' Each key press rebinds the grid to a new table and replaces the rows it showed
                ' before.
                dgrdTax.DataSource = ds.Tables(0)

                Me.dgrdTax.Visible = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub txtTax_TextChanged(sender As Object, e As EventArgs) Handles txtTax.TextChanged
    End Sub

    Private Sub dgrdTax_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgrdTax.CellContentClick
    End Sub

    Private Sub dgrdTax_Click(sender As Object, e As EventArgs) Handles dgrdTax.Click
        ' Clicking a grid with no current row does nothing.
        If dgrdTax.CurrentRow Is Nothing Then Exit Sub
        Dim index As Int32
        index = dgrdTax.CurrentRow.Index
        ' Columns are read by position: column 1 becomes the tax name and column 2 the rate, so
        ' the grid's column order must put them there.
        txtTax.Text = dgrdTax.Item(1, index).Value
        txtTaxRate.Text = dgrdTax.Item(2, index).Value
        Me.dgrdTax.Visible = False
    End Sub

    ''' <summary>
    ''' The additional-tax lookup mirrors the tax lookup, with its own grid and fields.
    ''' </summary>
    Private Sub txtAdditionalTax_Click(sender As Object, e As EventArgs) Handles txtAdditionalTax.Click
        Me.dgrdAdditionalTax.Visible = True
        Me.TaxGroupTableAdapter.Fill(Me.PharmacyDataSet.TaxGroup)
    End Sub

    Private Sub txtAdditionalTax_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAdditionalTax.KeyPress
        If Not Asc(e.KeyChar) = 0 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim da As New OleDbDataAdapter("Select * from TaxGroup where TaxName=?", conn)
                da.SelectCommand.Parameters.AddWithValue("@TaxName", TextAfterKey(txtAdditionalTax, e.KeyChar))
                Dim ds As New DataSet
                da.Fill(ds, "TaxGroup")
                dgrdAdditionalTax.DataSource = ds.Tables(0)

                Me.dgrdAdditionalTax.Visible = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub txtAdditionalTax_TextChanged(sender As Object, e As EventArgs) Handles txtAdditionalTax.TextChanged
    End Sub

    Private Sub dgrdAdditionalTax_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgrdAdditionalTax.CellContentClick
    End Sub

    Private Sub dgrdAdditionalTax_Click(sender As Object, e As EventArgs) Handles dgrdAdditionalTax.Click
        If dgrdAdditionalTax.CurrentRow Is Nothing Then Exit Sub
        Dim index As Int32
        index = dgrdAdditionalTax.CurrentRow.Index
        ' Uses the same positional columns as dgrdTax_Click: 1 is the name and 2 is the rate.
        txtAdditionalTax.Text = dgrdAdditionalTax.Item(1, index).Value
        txtAdditionalTaxRate.Text = dgrdAdditionalTax.Item(2, index).Value
        Me.dgrdAdditionalTax.Visible = False
    End Sub

    Private Sub frmStoreInfo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection that the other handlers left open.
        conn.Close()
    End Sub
End Class
