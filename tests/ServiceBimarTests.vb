''' <summary>
''' Drives the patient-service screen. A cost is stored for the patient and service chosen in its
''' combo boxes, then edited in the grid and deleted. An empty cost is refused.
''' </summary>
Public Class ServiceBimarTests
    Inherits Screens

    <Fact>
    Public Sub ServicesGivenToAPatientAreStoredEditedAndDeleted()
        Dim name = Unique("patient-")
        Dim patient = Add("Bimar", "idBimar", "name, family, iid, tell", name, "Rostami", 4321, "0912")
        Dim service = Add("Service", "idService", "name", Unique("service-"))
        ' A row with no patient, so SelectRow has another row for the current cell, and that row
        ' must survive the delete.
        Add("Bimar_Service", "idBimarService", "idService", service)
        Dim form = Open(Of ServiceBimar)("سرویس بیماران")

        Find(Of ComboBox)(form, "cmbBimar").SelectedValue = patient
        ' Picking the patient shows name, family, tell and iid on the labels, the iid as text.
        Assert.Equal({name, "Rostami", "0912", "4321"}, {"Label2", "Label7", "Label6", "Label8"}.Select(Function(label) Find(Of Label)(form, label).Text))
        Find(Of ComboBox)(form, "cmbService").SelectedValue = service
        Type(form, "HazineTextBox", "25000")
        Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        Dim sql = "SELECT idService, Hazine FROM Bimar_Service WHERE idBimar = @p0"
        Assert.Equal({service, "25000"}, Query(sql, patient).Rows(0).ItemArray)

        Dim grid = Find(Of DataGridView)(form, "DataGridView1")
        ' Grid column 2 holds the patient's id and column 3 the cost.
        EditCell(grid, RowWith(grid, 2, patient), 3, "30000")
        Click(form, "btnUpdate")
        Assert.Equal("30000", Query(sql, patient).Rows(0)("Hazine"))

        Dim other = SelectRow(grid, RowWith(grid, 2, patient))
        Assert.Equal({"اطلاعات با موفقیت حذف شد"}, Click(form, "btnDelete"))
        Assert.Equal(0, Count("Bimar_Service", "idBimar", patient))
        Assert.Equal(1, Count("Bimar_Service", "idBimarService", other))
    End Sub

    <Fact>
    Public Sub AServiceOfThePatientAndServiceShownIsStored()
        ' Two patients and two services, so the combos have a choice; the test then checks
        ' whichever ids they show.
        For i = 1 To 2
            Add("Bimar", "idBimar", "name", Unique("patient-"))
            Add("Service", "idService", "name", Unique("service-"))
        Next
        Dim form = Open(Of ServiceBimar)("سرویس بیماران")
        ' A random cost finds the inserted row among rows left by other tests.
        Dim cost = CStr(New Random().Next(1000, 1000000))
        Type(form, "HazineTextBox", cost)
        Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        Assert.Equal(ShownIds(form, "cmbBimar", "cmbService"), Query("SELECT idBimar, idService FROM Bimar_Service WHERE Hazine = @p0", cost).Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub AnEmptyCostIsRefusedAndDeleteWantsARow()
        RefusesIncompleteAndUnselected(Open(Of ServiceBimar)("سرویس بیماران"), "Bimar_Service")
    End Sub
End Class
