Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' A fresh copy of the database for each test: |DataDirectory| points at a new folder holding
''' Pharmacy.sql, from which the OleDb stand-in makes Pharmacy.mdb on first use.
''' </summary>
Public Class TestDb

    Public Shared Property Folder As String

    Public Shared Sub Fresh()
        Folder = Path.Combine(Path.GetTempPath(), "GarvoVia.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Pharmacy.sql"), Path.Combine(Folder, "Pharmacy.sql"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    Private Shared Function Open() As SqliteConnection
        Dim file As String = Path.Combine(Folder, "Pharmacy.mdb")
        Dim create As Boolean = Not IO.File.Exists(file)
        Dim conn As New SqliteConnection("Data Source=" & file & ";Version=3")
        conn.Open()
        If create Then
            Using cmd As New SqliteCommand(IO.File.ReadAllText(Path.Combine(Folder, "Pharmacy.sql")), conn)
                cmd.ExecuteNonQuery()
            End Using
        End If
        Return conn
    End Function

    ''' <summary>Runs SQL with its "?" parameters bound in order.</summary>
    Public Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using conn As SqliteConnection = Open(), cmd As New SqliteCommand(sql, conn)
            For Each value As Object In values
                cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using conn As SqliteConnection = Open(), cmd As New SqliteCommand(sql, conn)
            For Each value As Object In values
                cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Dim table As New DataTable
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                table.Load(reader)
            End Using
            Return table
        End Using
    End Function
End Class

''' <summary>
''' Answers the modal dialogs a job opens: message boxes get Answer, and their text is kept in
''' Messages; a form of a given type gets the action given for it once it shows.
''' </summary>
Public Class Ui
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Errors As New List(Of Exception)
    Public Property Answer As DialogResult
    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private ReadOnly pending As New List(Of KeyValuePair(Of Type, Action(Of Form)))

    Public Sub New(Optional ByVal answer As DialogResult = DialogResult.OK)
        Me.Answer = answer
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    ''' <summary>Runs action on the first form of type T that shows, once.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        pending.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(DirectCast(f, T))))
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
                Return
            End If
            Dim match = pending.FirstOrDefault(Function(p) p.Key Is f.GetType())
            If match.Key IsNot Nothing Then
                pending.Remove(match)
                ' Posted, not run here, so that the timer goes on answering the dialogs it opens.
                Dim form As Form = f
                f.BeginInvoke(New MethodInvoker(
                    Sub()
                        Try
                            match.Value.Invoke(form)
                        Catch ex As Exception
                            Errors.Add(ex)
                        End Try
                    End Sub))
                Return
            End If
        Next
    End Sub

    ''' <summary>Lets the forms run their events and timers for a while.</summary>
    Public Shared Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' The base of the tests that drive forms: each test starts on a fresh database, and the forms it
''' opened are closed after it. Dialogs answers every message box (OK unless a test says otherwise),
''' so that no test waits on one.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected ReadOnly Dialogs As Ui

    Protected Sub New()
        TestDb.Fresh()
        Dialogs = New Ui()
    End Sub

    ''' <summary>Logs in through frmLogin, as admin unless told otherwise.</summary>
    Protected Shared Sub LogIn(Optional ByVal userName As String = "admin", Optional ByVal password As String = "admin")
        Dim loginForm = MyProject.Forms.frmLogin
        loginForm.Show()
        loginForm.txtUserName.Text = userName
        loginForm.txtPassword.Text = password
        loginForm.btnLogin.PerformClick()
        Ui.Pump(200)
    End Sub

    ''' <summary>Logs in as admin and opens the screen inside the main window, as its menu entry does.</summary>
    Protected Shared Sub Open(ByVal screen As Form)
        LogIn()
        screen.MdiParent = MyProject.Forms.frmMain
        screen.Show()
        Ui.Pump(200)
    End Sub

    ''' <summary>Raises a control's protected On... method (OnClick, OnDoubleClick, OnKeyPress, OnKeyDown) as the mouse or keyboard would.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        e = If(e, EventArgs.Empty)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Makes the grid's row current and clicks it (or double-clicks it, given "OnDoubleClick").</summary>
    Protected Shared Sub ClickRow(ByVal grid As DataGridView, ByVal row As Integer, Optional ByVal method As String = "OnClick")
        grid.CurrentCell = grid(0, row)
        Raise(grid, method)
    End Sub

    ''' <summary>Types the text into a search box and presses Enter in it.</summary>
    Protected Shared Sub Search(ByVal box As ToolStripTextBox, ByVal text As String)
        box.Text = text
        Raise(box.TextBox, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>The values a grid's column shows, without the empty row for a new entry.</summary>
    Protected Shared Function Column(ByVal grid As DataGridView, ByVal index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(index).Value)).ToArray()
    End Function

    Protected Shared Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return Column(grid, grid.Columns(name).Index)
    End Function

    ''' <summary>The rows the query gives, each as its values joined by commas.</summary>
    Protected Shared Function Rows(ByVal sql As String) As String()
        Return TestDb.Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(",", r.ItemArray)).ToArray()
    End Function

    ''' <summary>Once a form of type T shows: notes its name in opened and closes it.</summary>
    Protected Sub CloseWhenShown(Of T As Form)(ByVal opened As List(Of String))
        Dialogs.WhenShown(Of T)(
            Sub(f)
                opened.Add(f.Name)
                f.Close()
            End Sub)
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Dialogs.Dispose()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' The default instances too: a dialog closed after ShowDialog is not disposed, and would
        ' keep its connection to this test's database.
        Dim instances As Object = MyProject.Forms
        For Each field As FieldInfo In instances.GetType().GetFields().Where(Function(f) GetType(Form).IsAssignableFrom(f.FieldType))
            Dim f As Form = CType(field.GetValue(instances), Form)
            If f IsNot Nothing Then f.Dispose()
            field.SetValue(instances, Nothing)
        Next
        Ui.Pump(50)
        If Dialogs.Errors.Count > 0 Then Throw New AggregateException(Dialogs.Errors)
    End Sub
End Class
