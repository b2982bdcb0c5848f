Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' Each test starts the SQL Server stand-in (stubs/SqlServer) on a fresh database, answers the
''' program's MsgBox dialogs with Answer (keeping their texts in Messages), and reads the database
''' through the program's own connection string.
''' </summary>
Public MustInherit Class Harness
    Implements IDisposable

    Private Shared server As Process
    Private Shared database As String
    Protected ReadOnly Messages As New List(Of String)
    Protected Answer As DialogResult = DialogResult.OK
    Private WithEvents dialogs As New Timer With {.Interval = 50}

    Shared Sub New()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() StopServer()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() StopServer()
    End Sub

    Protected Sub New()
        StopServer()
        If Listening() Then Throw New InvalidOperationException("Port 1433 is in use (by a stand-in from start.sh?): the tests start their own.")
        Dim standIn = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll")
        database = IO.Path.Combine(IO.Path.GetTempPath(), "casepaper-test-" & Guid.NewGuid().ToString("N") & ".db")
        server = Process.Start(New ProcessStartInfo("dotnet", """" & standIn & """ """ & database & """") With {.UseShellExecute = False})
        For attempt = 1 To 200
            If Listening() Then
                dialogs.Start()
                Return
            End If
            Threading.Thread.Sleep(50)
        Next
        Throw New TimeoutException("the SQL Server stand-in did not start")
    End Sub

    Private Shared Function Listening() As Boolean
        Try
            Using probe As New TcpClient("127.0.0.1", 1433)
            End Using
            Return True
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Private Shared Sub StopServer()
        If server Is Nothing Then Return
        server.Kill()
        server.WaitForExit()
        server = Nothing
        IO.File.Delete(database)
        SqlConnection.ClearAllPools()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Stop()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    Private Sub dialogs_Tick(sender As Object, e As EventArgs) Handles dialogs.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs a statement whose values @p0, @p1, ... are given in order.
    ''' </summary>
    Protected Shared Sub Exec(sql As String, ParamArray values As Object())
        Using conn As New SqlConnection(Global.casepaper.My.MySettings.Default.doctorConnectionString), cmd As New SqlCommand(sql, conn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' While refuse is True the database refuses every delete from table, as SQL Server does for
    ''' a row that a constraint still holds; the stand-in runs SQLite, so this is a SQLite trigger.
    ''' </summary>
    Protected Shared Sub RefuseDeletes(table As String, refuse As Boolean)
        Exec(If(refuse, "create trigger refuse_delete before delete on " & table & " begin select raise(abort, 'The record is in use.'); end", "drop trigger refuse_delete"))
    End Sub

    Protected Shared Function Rows(sql As String) As DataTable
        Dim table As New DataTable
        Using conn As New SqlConnection(Global.casepaper.My.MySettings.Default.doctorConnectionString)
            Call New SqlDataAdapter(sql, conn).Fill(table)
        End Using
        Return table
    End Function

    Protected Shared Function Opened(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Clicks a grid row as a user does: the row becomes current, then the grid's CellClick (or
    ''' CellContentClick) runs.
    ''' </summary>
    Protected Shared Sub ClickRow(grid As DataGridView, row As Integer, Optional content As Boolean = False)
        Dim column = grid.Columns.Cast(Of DataGridViewColumn)().Last().Index
        If row < grid.Rows.Count Then grid.CurrentCell = grid.Rows(row).Cells(column)
        Dim raise = GetType(DataGridView).GetMethod(If(content, "OnCellContentClick", "OnCellClick"), BindingFlags.NonPublic Or BindingFlags.Instance)
        raise.Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    Protected Shared Sub PressEnter(control As Control)
        Dim raise = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        raise.Invoke(control, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Protected Shared Function GridColumn(grid As DataGridView, column As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(column).Value)).ToList()
    End Function

End Class
