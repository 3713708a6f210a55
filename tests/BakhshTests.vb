''' <summary>
''' Drives the ward screen through its form controls and checks the database after each action. The
''' tests cover insert, edit and delete, the refusal of an empty name, and a ward that admissions
''' still point to.
''' </summary>
Public Class BakhshTests
    Inherits Screens

    <Fact>
    Public Sub WardsAreAddedEditedAndDeleted()
        Add("Bakhsh", "idBakhsh", "name", Unique("ward-"))
        Dim form = Open(Of Bakhsh)("مشخصات بخش")
        Dim name = Unique("ward-")
        Type(form, "NameTextBox", name)
        Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        Assert.NotNull(RowWith(Find(Of DataGridView)(form, "DataGridView1"), 1, name))
        Assert.Equal(1, Count("Bakhsh", "name", name))

        EditAndDelete(form, "Bakhsh", name)
        Click(form, "btnCancel")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AnEmptyNameIsRefusedAndDeleteWantsARow()
        RefusesIncompleteAndUnselected(Open(Of Bakhsh)("مشخصات بخش"), "Bakhsh")
    End Sub

    <Fact>
    Public Sub AWardWithAdmissionsIsKeptWithTheDatabasesError()
        Add("Bakhsh", "idBakhsh", "name", Unique("ward-"))
        Dim ward = Add("Bakhsh", "idBakhsh", "name", Unique("ward-"))
        Add("Paziresh", "idPaziresh", "idBakhsh", ward)
        Dim form = Open(Of Bakhsh)("مشخصات بخش")
        Dim grid = Find(Of DataGridView)(form, "DataGridView1")
        SelectRow(grid, RowWith(grid, 0, ward))
        ' The one message shown holds the foreign-key name fk_paziresh_bakhsh, so the database's
        ' error reaches the user. The following count proves that the ward row survived.
        Assert.Contains("fk_paziresh_bakhsh", Click(form, "btnDelete").Single())
        Assert.Equal(1, Count("Bakhsh", "idBakhsh", ward))
    End Sub
End Class
