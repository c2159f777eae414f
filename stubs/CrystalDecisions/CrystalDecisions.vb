' Stand-in for the Crystal Reports engine and its Windows Forms viewer, a renderer, not rebuilt:
' a report keeps the DataSet given to SetDataSource, and the viewer shows that data, the StoreInfo
' row (when there is one) as the store's header and each other table's rows in a grid.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Friend Data As Global.System.Data.DataSet

        Public Sub SetDataSource(ByVal dataSet As Global.System.Data.DataSet)
            Data = dataSet
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.TableLayoutPanel

        Private source As Object

        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                For Each shown As Control In Controls.Cast(Of Control)().ToList()
                    shown.Dispose()
                Next
                RowStyles.Clear()
                ColumnCount = 1
                RowCount = 0
                ' Only a ReportDocument works here, and a string such as a report file path fails
                ' this cast, while the Crystal viewer also accepts the path of a report file as
                ' its ReportSource.
                Dim data As DataSet = DirectCast(value, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument).Data
                Dim store As DataTable = data.Tables("StoreInfo")
                If store IsNot Nothing AndAlso store.Rows.Count > 0 Then
                    Dim r As DataRow = store.Rows(0)
                    Dim address = New Object() {r("Address"), r("Address2"), r("City"), r("State"), r("Zip"), r("Country")}.Select(Function(v) v.ToString()).Where(Function(v) v <> "")
                    AddRow(New Label With {.AutoSize = True, .Font = New Font(Font.FontFamily, 12, FontStyle.Bold),
                                          .Text = r("StoreName") & vbCrLf & String.Join(", ", address) & vbCrLf & "Phone: " & r("PhoneNo") & "   Email: " & r("Email")}, SizeType.AutoSize)
                End If
                For Each table As DataTable In data.Tables
                    If table Is store Then Continue For
                    AddRow(New Label With {.AutoSize = True, .Text = table.TableName}, SizeType.AutoSize)
                    AddRow(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = table}, SizeType.Percent)
                Next
            End Set
        End Property

        Private Sub AddRow(ByVal shown As Control, ByVal size As SizeType)
            RowStyles.Add(New RowStyle(size, 100))
            Controls.Add(shown, 0, RowStyles.Count - 1)
        End Sub
    End Class

End Namespace
