''' <summary>
''' Drives the doctor screen through the main menu. A filled-in entry is inserted and read back from
''' the Pezeshk table, then edited and deleted through the grid. An entry with a blank box is
''' refused.
''' </summary>
Public Class PezeshkTests
    Inherits Screens

    <Fact>
    Public Sub DoctorsAreAddedWithSpecialtyAndDayEditedAndDeleted()
        ' A second row, so that EditAndDelete can leave the current cell on another row while the
        ' new one is deleted.
        Add("Pezeshk", "idPezeshk", "name", Unique("doctor-"))
        Dim form = Open(Of Pezeshk)("مشخصات پزشک")
        Dim name = Unique("doctor-")
        Type(form, "NameTextBox", name)
        Type(form, "FamilyTextBox", "Karimi")
        Type(form, "SabegheTextBox", "10")
        Type(form, "TellTextBox", "0911")
        Type(form, "AddressTextBox", "Shiraz")
        Type(form, "CommentTextBox", "none")
        Find(Of ComboBox)(form, "cmbTakhasos").SelectedIndex = 2
        Find(Of ComboBox)(form, "cmbRozeHozor").SelectedIndex = 1
        Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        ' Both combo boxes store the text of the selected item, not its index.
        Assert.Equal({name, "Karimi", "10", "چشم", "یک شنبه", "0911", "Shiraz", "none"},
                     Query("SELECT name, family, sabeghe, takhasos, RozeHozor, tell, address, comment FROM Pezeshk WHERE name = @p0", name).Rows(0).ItemArray)
        EditAndDelete(form, "Pezeshk", name)
    End Sub

    <Fact>
    Public Sub AnyEmptyBoxIsRefusedAndDeleteWantsARow()
        Dim form = Open(Of Pezeshk)("مشخصات پزشک")
        For Each box In {"NameTextBox", "FamilyTextBox", "SabegheTextBox", "TellTextBox", "AddressTextBox"}
            Type(form, box, "1")
        Next
        ' CommentTextBox and both combo boxes are left untouched, so the entry is still
        ' incomplete.
        RefusesIncompleteAndUnselected(form, "Pezeshk")
    End Sub
End Class
