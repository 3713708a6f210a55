''' <summary>
''' Drives the service screen. A name is inserted, shown in the grid and stored once, then edited
''' and deleted; an empty name is refused.
''' </summary>
Public Class ServiceTests
    Inherits Screens

    <Fact>
    Public Sub ServicesAreAddedEditedAndDeleted()
        ' Another row for the current cell to stay on while the new one is deleted.
        Add("Service", "idService", "name", Unique("service-"))
        Dim form = Open(Of Service)("سرویس های ارائه شده به بیمار")
        Dim name = Unique("service-")
        Type(form, "NameTextBox", name)
        Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        Assert.NotNull(RowWith(Find(Of DataGridView)(form, "DataGridView1"), 1, name))
        Assert.Equal(1, Count("Service", "name", name))
        EditAndDelete(form, "Service", name)
    End Sub

    <Fact>
    Public Sub AnEmptyNameIsRefusedAndDeleteWantsARow()
        RefusesIncompleteAndUnselected(Open(Of Service)("سرویس های ارائه شده به بیمار"), "Service")
    End Sub
End Class
