''' <summary>
''' Fills every box of the patient screen, inserts, and compares the stored row column by column. It
''' also checks that an incomplete form or a delete with no row selected is refused.
''' </summary>
Public Class BimarTests
    Inherits Screens

    <Fact>
    Public Sub PatientsAreAddedEditedAndDeleted()
        Add("Bimar", "idBimar", "name", Unique("patient-"))
        Dim form = Open(Of Bimar)("مشخصات بیمار")
        Dim name = Unique("patient-")
        Type(form, "NameTextBox", name)
        Type(form, "FamilyTextBox", "Rostami")
        Type(form, "TellTextBox", "0912")
        Type(form, "AddressTextBox", "Tehran")
        Type(form, "IidTextBox", "4321")
        Type(form, "CommentTextBox", "none")
        Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        ' iid comes back as the integer 4321 although it was typed as text, so the form converts
        ' it before storing. The expected order follows the SELECT list, not the form.
        Assert.Equal({name, "Rostami", 4321, "0912", "Tehran", "none"},
                     Query("SELECT name, family, iid, tell, Address, comment FROM Bimar WHERE name = @p0", name).Rows(0).ItemArray)
        Assert.NotNull(RowWith(Find(Of DataGridView)(form, "DataGridView1"), 1, name))
        EditAndDelete(form, "Bimar", name)
    End Sub

    <Fact>
    Public Sub AnyEmptyBoxIsRefusedAndDeleteWantsARow()
        Dim form = Open(Of Bimar)("مشخصات بیمار")
        For Each box In {"NameTextBox", "FamilyTextBox", "TellTextBox", "AddressTextBox", "IidTextBox"}
            Type(form, box, "1")
        Next
        RefusesIncompleteAndUnselected(form, "Bimar")
    End Sub
End Class
