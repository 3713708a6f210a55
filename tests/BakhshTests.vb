Public Class BakhshTests
    Inherits Screens

    <Fact>
    Public Sub WardsAreAddedEditedAndDeleted()
        Dim form = Open(Of Bakhsh)("مشخصات بخش")
        Dim grid = Find(Of DataGridView)(form, "DataGridView1")
        Dim name = Unique("ward-")

        Type(form, "NameTextBox", name)
        Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        Assert.NotNull(RowWith(grid, 1, name))
        Assert.Equal(1, Query("SELECT idBakhsh FROM Bakhsh WHERE name = @p0", name).Rows.Count)

        Dim edited = Unique("ward-")
        EditCell(grid, RowWith(grid, 1, name), 1, edited)
        Click(form, "btnUpdate")
        Assert.Equal(1, Query("SELECT idBakhsh FROM Bakhsh WHERE name = @p0", edited).Rows.Count)
        Assert.Equal(0, Query("SELECT idBakhsh FROM Bakhsh WHERE name = @p0", name).Rows.Count)

        SelectRow(grid, RowWith(grid, 1, edited))
        Assert.Equal({"اطلاعات با موفقیت حذف شد"}, Click(form, "btnDelete"))
        Assert.Equal(0, Query("SELECT idBakhsh FROM Bakhsh WHERE name = @p0", edited).Rows.Count)
        Assert.Null(RowWith(grid, 1, edited))

        Click(form, "btnCancel")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AnEmptyNameIsRefusedAndDeleteWantsARow()
        Dim form = Open(Of Bakhsh)("مشخصات بخش")
        Dim before = Query("SELECT idBakhsh FROM Bakhsh").Rows.Count
        Assert.Equal({"مشخصات خود را کامل وارد نمایید"}, Click(form, "btnInsert"))
        Assert.Equal(before, Query("SELECT idBakhsh FROM Bakhsh").Rows.Count)
        Find(Of DataGridView)(form, "DataGridView1").ClearSelection()
        Assert.Equal({"شما باید یک ردیف انتخاب کنید"}, Click(form, "btnDelete"))
    End Sub
End Class
