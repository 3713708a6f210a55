''' <summary>
''' A form that links patients (Bimar) to services with a cost (Hazine) in the Bimar_Service table.
''' On load it fills three tables of the typed dataset. Choosing a patient refills DSbimar1 through
''' sdaBimar, keyed on the chosen value. Insert and delete run their own SqlCommand on a fresh
''' connection and then refill Bimar_Service so the grid shows the result, while btnUpdate writes
''' grid edits back through the table adapter.
''' </summary>
Public Class ServiceBimar

    Private Sub ServiceBimar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Bimar_ServiceTableAdapter.Fill(Me.BimarestanDataSet.Bimar_Service)
        Me.ServiceTableAdapter.Fill(Me.BimarestanDataSet.Service)
        Me.BimarTableAdapter.Fill(Me.BimarestanDataSet.Bimar)
        ' Lines the combo boxes up with their binding sources after the fill; on an empty table
        ' Position is -1, which clears the selection.
        cmbBimar.SelectedIndex = BimarBindingSource.Position
        cmbService.SelectedIndex = ServiceBindingSource.Position

    End Sub

    Private Sub cmbBimar_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbBimar.SelectedIndexChanged
        ' Cleared first so rows of the previously chosen patient are not kept alongside the new
        ' ones.
        DSbimar1.Clear()
        ' The chosen patient's value feeds the first parameter of sdaBimar's select command.
        sdaBimar.SelectCommand.Parameters(0).Value = cmbBimar.SelectedValue
        sdaBimar.Fill(DSbimar1)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        Dim con As New SqlClient.SqlConnection(My.MySettings.Default.BimarestanConnectionString)
        Dim cmd As New SqlClient.SqlCommand

        ' Only the cost box is checked here; the two combo values are used as they stand.
        If Me.HazineTextBox.Text = "" Then
            MessageBox.Show("مشخصات خود را کامل وارد نمایید")
            Exit Sub
        Else
            Try
                con.Open()
                cmd.Connection = con
                cmd.CommandText = "INSERT INTO Bimar_Service(idService, idBimar, Hazine)" & vbCrLf & " VALUES(@idService, @idBimar, @Hazine)"
                ' Values go in as parameters, never pasted into the SQL text.
                cmd.Parameters.AddWithValue("@idService", Me.cmbService.SelectedValue.ToString())
                cmd.Parameters.AddWithValue("@idBimar", Me.cmbBimar.SelectedValue.ToString)
                cmd.Parameters.AddWithValue("@Hazine", HazineTextBox.Text)
                Dim r As Integer = cmd.ExecuteNonQuery()

                If r > 0 Then MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")

            Catch ex As SqlClient.SqlException
                MessageBox.Show(ex.Message)
                ' Finally still runs after Exit Sub, so the connection is closed, but the refresh
                ' below is skipped.
                Exit Sub
            Finally
                con.Close()
            End Try
        End If
        ' Runs once the service is stored. Refilling replaces the grid's rows (ClearBeforeFill is
        ' True), so grid edits not yet saved with btnUpdate are lost.
        HazineTextBox.Text = ""
        Me.Bimar_ServiceTableAdapter.Fill(Me.BimarestanDataSet.Bimar_Service)
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' The row still in edit is ended first, so that its change is saved too.
        BimarServiceBindingSource.EndEdit()
        Try
            Bimar_ServiceTableAdapter.Update(BimarestanDataSet.Bimar_Service)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
            Exit Sub
        End If
        Dim con As New SqlClient.SqlConnection(My.MySettings.Default.BimarestanConnectionString)
        Dim cmd As New SqlClient.SqlCommand
        Try
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "DELETE FROM Bimar_Service" & vbCrLf & _
                    "WHERE(idBimarService = @idBimarService ) " '---یک ردیف از جدول حذف می شود
            ' The key is read from the first cell of the first selected row, so the grid's first
            ' column must hold idBimarService; with several rows selected only that one is
            ' deleted.
            cmd.Parameters.AddWithValue("@idBimarService", Me.DataGridView1.SelectedRows(0).Cells(0).Value)
            Dim r As Integer = cmd.ExecuteNonQuery

            If r > 0 Then MessageBox.Show("اطلاعات با موفقیت حذف شد")

        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            con.Close()
        End Try
        ' Refilled so the removed row leaves the grid; as with insert, grid edits not yet saved
        ' are lost.
        Me.Bimar_ServiceTableAdapter.Fill(Me.BimarestanDataSet.Bimar_Service)
    End Sub
End Class
