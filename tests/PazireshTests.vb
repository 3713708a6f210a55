''' <summary>
''' Works the admission screen from end to end. Choosing a patient fills the labels, choosing a
''' doctor shows the name and family, and an admission is inserted under a Persian culture. The
''' tests then edit the admission in the grid, one edit with a ward id that no ward has, and delete
''' it. A second test checks that an untouched form stores the ids its combo boxes show.
''' </summary>
Public Class PazireshTests
    Inherits Screens

    <Fact>
    Public Sub AdmissionsShowThePatientAndAreStoredEditedAndDeleted()
        Dim name = Unique("patient-"), doctorName = Unique("doctor-")
        Dim patient = Add("Bimar", "idBimar", "name, family, iid, tell", name, "Rostami", 4321, "0912")
        Dim doctor = Add("Pezeshk", "idPezeshk", "name, family", doctorName, "Ahmadi")
        Dim ward = Add("Bakhsh", "idBakhsh", "name", Unique("ward-"))
        Add("Paziresh", "idPaziresh", "idBakhsh", ward)
        Dim form = Open(Of Paziresh)("پرونده بیمار")

        Find(Of ComboBox)(form, "cmbBimar").SelectedValue = patient
        ' The four labels show the chosen patient's name, family, tell and iid, in that order. iid
        ' appears as the text "4321".
        Assert.Equal({name, "Rostami", "0912", "4321"}, {"Label2", "Label7", "Label6", "Label8"}.Select(Function(label) Find(Of Label)(form, label).Text))
        Dim doctors = Find(Of ComboBox)(form, "cmbPezeshk")
        doctors.SelectedValue = doctor
        ' The doctor combo box shows name and family joined by two spaces, as one value.
        Assert.Equal(doctorName & "  Ahmadi", doctors.Text)
        Find(Of ComboBox)(form, "cmbBakhsh").SelectedValue = ward
        Find(Of DateTimePicker)(form, "DatePazireshDateTimePicker").Value = New Date(2026, 3, 1)
        Find(Of DateTimePicker)(form, "DateTarkhisDateTimePicker").Value = New Date(2026, 3, 10)
        Type(form, "NoOtaghTextBox", "12")
        Type(form, "NoTakhtTextBox", "3")
        ' The pickers show the dates as a Persian user's machine does.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fa-IR")
        Try
            Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        Finally
            ' The culture is restored even when the insert fails, so later tests run under the
            ' culture they started with.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Dim sql = "SELECT idPezeshk, idBakhsh, datePaziresh, dateTarkhis, NoOtagh, NoTakht FROM Paziresh WHERE idBimar = @p0"
        ' The dates are stored as the calendar dates that were picked, even though the insert ran
        ' under fa-IR. The insert therefore doesn't depend on the thread's culture.
        Assert.Equal({doctor, ward, New Date(2026, 3, 1), New Date(2026, 3, 10), "12", "3"}, Query(sql, patient).Rows(0).ItemArray)

        Dim grid = Find(Of DataGridView)(form, "DataGridView1")
        ' In the grid, column 1 holds idBimar, column 3 idBakhsh and column 6 NoOtagh, as the
        ' checks that follow bear out.
        EditCell(grid, RowWith(grid, 1, patient), 6, "14")
        Click(form, "btnUpdate")
        Assert.Equal("14", Query(sql, patient).Rows(0)("NoOtagh"))
        ' No ward has id 0, so this update breaks the foreign key. The database's error is shown,
        ' and the stored ward stays unchanged.
        EditCell(grid, RowWith(grid, 1, patient), 3, "0")
        Assert.Contains("fk_paziresh_bakhsh", Click(form, "btnUpdate").Single())
        Assert.Equal(ward, Query(sql, patient).Rows(0)("idBakhsh"))

        Dim other = SelectRow(grid, RowWith(grid, 1, patient))
        Assert.Equal({"اطلاعات با موفقیت حذف شد"}, Click(form, "btnDelete"))
        Assert.Equal(0, Count("Paziresh", "idBimar", patient))
        ' Only the selected admission is deleted. The value that SelectRow gave back still matches
        ' exactly one row.
        Assert.Equal(1, Count("Paziresh", "idPaziresh", other))
    End Sub

    <Fact>
    Public Sub AnAdmissionOfThePatientDoctorAndWardShownIsStored()
        For i = 1 To 2
            Add("Bimar", "idBimar", "name", Unique("patient-"))
            Add("Pezeshk", "idPezeshk", "name, family", Unique("doctor-"), "Ahmadi")
            Add("Bakhsh", "idBakhsh", "name", Unique("ward-"))
        Next
        Dim form = Open(Of Paziresh)("پرونده بیمار")
        Dim room = Unique("room-")
        Type(form, "NoOtaghTextBox", room)
        Type(form, "NoTakhtTextBox", "4")
        Assert.Equal({"اطلاعات با موفقیت به ثبت رسید"}, Click(form, "btnInsert"))
        ' With two rows of each kind present, the stored ids must match whatever each combo box
        ' shows on a form where nothing was chosen.
        Assert.Equal(ShownIds(form, "cmbBimar", "cmbPezeshk", "cmbBakhsh"), Query("SELECT idBimar, idPezeshk, idBakhsh FROM Paziresh WHERE NoOtagh = @p0", room).Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub AnEmptyBedIsRefusedAndDeleteWantsARow()
        Dim form = Open(Of Paziresh)("پرونده بیمار")
        Type(form, "NoOtaghTextBox", "12")
        ' Only the room is filled and the bed is left empty, so the insert must be refused.
        RefusesIncompleteAndUnselected(form, "Paziresh")
    End Sub
End Class
