''' <summary>
''' Checks the three report screens against admissions written straight to the database by
''' AdmittedPatient, which gives each patient one doctor, one ward and two services costing 100 and
''' 250. Each test picks out its own patient by a unique name or id, since earlier tests leave rows
''' behind, and reads the viewer's rows through ReportRows.
''' </summary>
Public Class ReportTests
    Inherits Screens

    ' A patient with an admission by a doctor to a ward, and two services with their costs.
    Private Shared Function AdmittedPatient(name As String, admitted As Date, discharged As Date) As Integer
        Dim patient = Add("Bimar", "idBimar", "name, family, iid, tell, Address", name, "Rostami", 4321, "0912", "Tehran")
        Dim doctor = Add("Pezeshk", "idPezeshk", "name, family", "Ali", "Ahmadi")
        Dim ward = Add("Bakhsh", "idBakhsh", "name", "Jarahi")
        Add("Paziresh", "idPaziresh", "idBimar, idPezeshk, idBakhsh, datePaziresh, dateTarkhis, NoOtagh, NoTakht", patient, doctor, ward, admitted, discharged, "12", "3")
        Add("Bimar_Service", "idBimarService", "idBimar, idService, Hazine", patient, Add("Service", "idService", "name", "Xray"), "100")
        Add("Bimar_Service", "idBimarService", "idBimar, idService, Hazine", patient, Add("Service", "idService", "name", "Blood test"), "250")
        Return patient
    End Function

    <Fact>
    Public Sub PatientsByDateShowsTheAdmissionsInTheRangeWithTheirServices()
        Dim inside = Unique("inside-"), outside = Unique("outside-")
        AdmittedPatient(inside, New Date(2031, 2, 1), New Date(2031, 2, 5))
        ' This patient is discharged inside the range but admitted five days before its start, so
        ' only a filter on the admission date drops them.
        AdmittedPatient(outside, New Date(2031, 1, 20), New Date(2031, 2, 5))
        Dim form = Open(Of ReportDate)("گزارش بیماران در تاریخ معین")
        Find(Of DateTimePicker)(form, "DateTimePickerAZ").Value = New Date(2031, 1, 25)
        Find(Of DateTimePicker)(form, "DateTimePickerTA").Value = New Date(2031, 2, 10)
        Click(form, "Button1")
        ' Keeps only these two patients' rows; the report joins name and family with a space.
        Dim rows = ReportRows(form).Select("namebimar IN ('" & inside & " Rostami', '" & outside & " Rostami')")
        Assert.Equal({inside & " Rostami"}, rows.Select(Function(r) CStr(r("namebimar"))).Distinct())
        Assert.Equal({"Blood test", "Xray"}, rows.Select(Function(r) CStr(r("nameservice"))).OrderBy(Function(n) n))
        ' One row per service: 100 + 250 = 350.
        Assert.Equal(350, rows.Sum(Function(r) CInt(r("Hazine"))))
        Assert.Equal(New Date(2031, 2, 1), rows(0)("datePaziresh"))
    End Sub

    <Fact>
    Public Sub APatientsCostsShowTheirTotal()
        Dim patient = AdmittedPatient(Unique("patient-"), New Date(2026, 5, 1), New Date(2026, 5, 3))
        Dim form = Open(Of ReportHazine)("گزارش هزینه های بیمار")
        ' Choosing the patient fills the report with no button click.
        Find(Of ComboBox)(form, "cmbBimar").SelectedValue = patient
        Dim row = ReportRows(form).Rows.Cast(Of DataRow).Single()
        ' The services are summed into a single row, so 350 appears once, beside the admission's
        ' ward, its doctor and the two numbers given at admission.
        Assert.Equal({350, "Jarahi", "Ali Ahmadi", "12", "3"}, {row("totalHazine"), row("nameBakhsh"), row("namepezeshk"), row("NoOtagh"), row("NoTakht")})
    End Sub

    <Fact>
    Public Sub APatientsFileShowsTheirAdmissionsWithDoctorAndWard()
        Dim patient = AdmittedPatient(Unique("patient-"), New Date(2026, 6, 1), New Date(2026, 6, 4))
        ' A second admission a month later, with another doctor and ward.
        Add("Paziresh", "idPaziresh", "idBimar, idPezeshk, idBakhsh, datePaziresh, dateTarkhis, NoOtagh, NoTakht", patient, Add("Pezeshk", "idPezeshk", "name, family", "Sara", "Nazari"), Add("Bakhsh", "idBakhsh", "name", "Atfal"), New Date(2026, 7, 1), New Date(2026, 7, 2), "7", "1")
        Dim form = Open(Of ReportParvande)("گزارش از پرونده بیمار")
        Find(Of ComboBox)(form, "cmbBimar").SelectedValue = patient
        ' Sorted because the rows' order is not fixed; exactly two strings means one row per
        ' admission, not one per service.
        Assert.Equal({"Ali Ahmadi|Jarahi|2026-06-01", "Sara Nazari|Atfal|2026-07-01"},
                     ReportRows(form).Rows.Cast(Of DataRow).Select(Function(r) r("namePezeshk") & "|" & r("nameBakhsh") & "|" & CDate(r("datePaziresh")).ToString("yyyy-MM-dd")).OrderBy(Function(s) s))
    End Sub
End Class
