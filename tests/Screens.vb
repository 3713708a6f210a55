Imports System.Data.SqlClient
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's screens as a user does, from the main window, and reads what they show
' and what the database holds. Each test class inherits it; the screens close after each test.
Public MustInherit Class Screens
    Implements IDisposable

    Private ReadOnly shown As New List(Of String)
    Private ReadOnly closer As New Timer With {.Interval = 50}

    Protected Sub New()
        ' Message boxes wait for a click: this timer closes them and keeps their text.
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
    End Sub

    ' Opens the main window and clicks the menu item titled itemText.
    Protected Function Open(Of T As Form)(itemText As String) As T
        Dim main As New MainForm
        main.Show()
        main.MainMenuStrip.Items.Cast(Of ToolStripItem).Single(Function(item) item.Text = itemText).PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    Protected Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Protected Shared Sub Type(form As Form, name As String, text As String)
        Find(Of Control)(form, name).Text = text
    End Sub

    ' Clicks a button and returns the texts of the message boxes it showed.
    Protected Function Click(form As Form, name As String) As List(Of String)
        shown.Clear()
        Find(Of Button)(form, name).PerformClick()
        Application.DoEvents()
        Return shown.ToList()
    End Function

    ' Types text into the grid's cell as a user does, then moves to another row, which commits it.
    Protected Shared Sub EditCell(grid As DataGridView, row As DataGridViewRow, column As Integer, text As String)
        grid.CurrentCell = row.Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
        grid.CurrentCell = grid.Rows(If(row.Index = 0, 1, 0)).Cells(column)
    End Sub

    Protected Shared Sub SelectRow(grid As DataGridView, row As DataGridViewRow)
        grid.CurrentCell = row.Cells(0)
        row.Selected = True
    End Sub

    Protected Shared Function RowWith(grid As DataGridView, column As Integer, value As Object) As DataGridViewRow
        Return grid.Rows.Cast(Of DataGridViewRow).SingleOrDefault(Function(r) Equals(r.Cells(column).Value, value))
    End Function

    ' The rows that a query finds in the program's database; values(i) is @p{i}.
    Protected Shared Function Query(sql As String, ParamArray values() As Object) As DataTable
        Dim settings = GetType(MainForm).Assembly.GetType("Bimarestan.My.MySettings")
        Dim setting = settings.GetProperty("Default").GetValue(Nothing)
        Using cn As New SqlConnection(CStr(settings.GetProperty("BimarestanConnectionString").GetValue(setting)))
            Using adapter As New SqlDataAdapter(sql, cn)
                For i = 0 To values.Length - 1
                    adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim table As New DataTable
                adapter.Fill(table)
                Return table
            End Using
        End Using
    End Function

    Protected Shared Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub
End Class
