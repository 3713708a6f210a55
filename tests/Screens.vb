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

    ' Types text into the grid's cell as a user does and ends the cell's edit, as a click on a
    ' button does. The row stays in edit, since the user does not leave it: as .NET's grid does,
    ' its DataRowView is put in edit first (Mono's grid writes the row at once).
    Protected Shared Sub EditCell(grid As DataGridView, row As DataGridViewRow, column As Integer, text As String)
        grid.CurrentCell = row.Cells(column)
        CType(row.DataBoundItem, DataRowView).BeginEdit()
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    ' Selects row as a click on its header does under Mono: the current cell stays on another
    ' row, a cell of which was clicked first. Returns that other row's id (column 0).
    Protected Shared Function SelectRow(grid As DataGridView, row As DataGridViewRow) As Object
        Dim other = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r IsNot row)
        grid.CurrentCell = other.Cells(0)
        grid.ClearSelection()
        row.Selected = True
        Return other.Cells(0).Value
    End Function

    ' The ids of the items that the combo boxes show: their BindingSources' current rows.
    Protected Shared Function ShownIds(form As Form, ParamArray names() As String) As Object()
        Return names.Select(Function(name)
                                Dim combo = Find(Of ComboBox)(form, name)
                                Return CType(CType(combo.DataSource, BindingSource).Current, DataRowView)(combo.ValueMember)
                            End Function).ToArray()
    End Function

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

    ' Adds a row straight to the database, for a screen that needs one, and returns its id.
    Protected Shared Function Add(table As String, key As String, columns As String, ParamArray values() As Object) As Integer
        Dim names = String.Join(", ", values.Select(Function(v, i) "@p" & i))
        Return CInt(Query("INSERT INTO " & table & " (" & columns & ") VALUES (" & names & "); SELECT " & key & " FROM " & table & " WHERE " & key & " = SCOPE_IDENTITY()", values).Rows(0)(0))
    End Function

    ' The rows that a report screen's viewer shows.
    Protected Shared Function ReportRows(form As Form) As DataTable
        Dim viewer = Find(Of Control)(form, "CrystalReportViewer1")
        Return CType(viewer.Controls.OfType(Of DataGridView).Single().DataSource, DataTable)
    End Function

    Protected Shared Function Count(table As String, column As String, value As Object) As Integer
        Return Query("SELECT * FROM " & table & " WHERE " & column & " = @p0", value).Rows.Count
    End Function

    ' The grid's edit and delete jobs on the row whose column 1 holds name: the name edited in the
    ' grid is saved by ویرایش, then حذف deletes the selected row and leaves the current cell's.
    Protected Sub EditAndDelete(form As Form, table As String, name As String)
        Dim grid = Find(Of DataGridView)(form, "DataGridView1")
        Dim edited = Unique("edited-")
        EditCell(grid, RowWith(grid, 1, name), 1, edited)
        Click(form, "btnUpdate")
        Assert.Equal(1, Count(table, "name", edited))
        Assert.Equal(0, Count(table, "name", name))

        Dim other = SelectRow(grid, RowWith(grid, 1, edited))
        Assert.Equal({"اطلاعات با موفقیت حذف شد"}, Click(form, "btnDelete"))
        Assert.Equal(0, Count(table, "name", edited))
        Assert.Null(RowWith(grid, 1, edited))
        Assert.NotNull(RowWith(grid, 0, other))
    End Sub

    ' An incomplete entry is refused, adds nothing and keeps what was typed; with no row selected,
    ' حذف asks for one.
    Protected Sub RefusesIncompleteAndUnselected(form As Form, table As String)
        Dim before = Query("SELECT * FROM " & table).Rows.Count
        Dim typed = Function() form.Controls.OfType(Of TextBox).Select(Function(box) box.Text).ToList()
        Dim texts = typed()
        Assert.Equal({"مشخصات خود را کامل وارد نمایید"}, Click(form, "btnInsert"))
        Assert.Equal(before, Query("SELECT * FROM " & table).Rows.Count)
        Assert.Equal(texts, typed())
        Find(Of DataGridView)(form, "DataGridView1").ClearSelection()
        Assert.Equal({"شما باید یک ردیف انتخاب کنید"}, Click(form, "btnDelete"))
    End Sub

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
