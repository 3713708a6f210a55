' Runs a WinForms data-entry screen over the Paziresh table. On load it fills three tables of a
' typed dataset and a second adapter's dataset. Insert and delete open their own connection and
' run parameterized SQL built from the combo boxes, date pickers, text boxes or the selected grid
' row. Because that SQL bypasses the dataset, both handlers refill the Paziresh table afterwards
' so the grid shows the result. Update instead pushes edits made in the bound grid back through
' the table adapter.
Imports System.Data.SqlClient

Public Class Paziresh


    Private Sub cmbBimar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBimar.SelectedIndexChanged

        ' Fill adds to rows already in the dataset, so the rows for the previous selection are
        ' removed first.
        DSbimar1.Clear()

        ' The adapter's first select parameter is filtered by the chosen combo value.
        sdaBimar.SelectCommand.Parameters(0).Value = cmbBimar.SelectedValue
        sdaBimar.Fill(DSbimar1)

    End Sub

    Private Sub Paziresh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PazireshTableAdapter.Fill(Me.BimarestanDataSet.Paziresh)
        Me.BakhshTableAdapter.Fill(Me.BimarestanDataSet.Bakhsh)
        Me.BimarTableAdapter.Fill(Me.BimarestanDataSet.Bimar)

        sdaPezeshk.Fill(DsPezeshk1)
        ' If this changes the index, it raises cmbBimar_SelectedIndexChanged, which loads DSbimar1
        ' for that first selection.
        cmbBimar.SelectedIndex = BimarBindingSource.Position
        cmbPezeshk.SelectedIndex = PezeshkBindingSource.Position
        cmbBakhsh.SelectedIndex = BakhshBindingSource.Position

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        'conging
        Dim cnPaziresh As New SqlConnection(My.MySettings.Default.BimarestanConnectionString)
        Dim cmPaziresh As New SqlCommand

        'end config
        If NoOtaghTextBox.Text = "" OrElse NoTakhtTextBox.Text = "" Then
            MessageBox.Show("مشخصات خود را کامل وارد نمایید")
            Exit Sub
        Else

            'Start insert
            Dim intAffectedRows As Integer

            Try
                cnPaziresh.Open()
                'set command
                cmPaziresh.Connection = cnPaziresh
                cmPaziresh.CommandText = " INSERT INTO Paziresh(idBimar, idPezeshk, idBakhsh, datePaziresh, dateTarkhis, NoOtagh, NoTakht)" & vbCrLf & _
                " VALUES(@idBimar, @idPezeshk, @idBakhsh, @datePaziresh, @dateTarkhis, @NoOtagh, @NoTakht)"
                ' The ids are sent as text, so the server must convert each one to its column's
                ' type.
                cmPaziresh.Parameters.AddWithValue("@idBimar", cmbBimar.SelectedValue.ToString)
                cmPaziresh.Parameters.AddWithValue("@idPezeshk", cmbPezeshk.SelectedValue.ToString)
                cmPaziresh.Parameters.AddWithValue("@idBakhsh", cmbBakhsh.SelectedValue.ToString)
                ' The pickers' dates are sent, not their display text, which SQL Server can't read in
                ' every culture; the time of day, which the pickers don't show, is left out.
                cmPaziresh.Parameters.AddWithValue("@datePaziresh", DatePazireshDateTimePicker.Value.Date)
                cmPaziresh.Parameters.AddWithValue("@dateTarkhis", DateTarkhisDateTimePicker.Value.Date)
                cmPaziresh.Parameters.AddWithValue("@NoOtagh", NoOtaghTextBox.Text)
                cmPaziresh.Parameters.AddWithValue("@NoTakht", NoTakhtTextBox.Text)
                'execute command
                intAffectedRows = cmPaziresh.ExecuteNonQuery()
                ' The success message appears only when the server reports at least one inserted
                ' row.
                If intAffectedRows > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
                End If
            Catch ex As SqlException
                ' After the error, Exit Sub still runs the Finally block, so the connection is
                ' closed. The text boxes are kept for correction, and the grid is not reloaded.
                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                'close connection
                cnPaziresh.Close()
            End Try
            'end insert
        End If

        ' These lines run only after a successful insert. They clear the two text boxes for the
        ' next entry.
        NoOtaghTextBox.Text = ""
        NoTakhtTextBox.Text = ""


        Me.PazireshTableAdapter.Fill(Me.BimarestanDataSet.Paziresh)
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' The row still in edit is ended first, so that its change is saved too.
        Me.PazireshBindingSource.EndEdit()
        Try
            ' Update sends the table's added, changed and deleted rows to the database through the
            ' adapter's commands. A SqlException is only shown.
            Me.PazireshTableAdapter.Update(Me.BimarestanDataSet.Paziresh)
        Catch ex As SqlException
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' With nothing selected, only a message is shown.
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")

        Else
            Dim cnPaziresh As New SqlConnection(My.MySettings.Default.BimarestanConnectionString)
            Dim cmPaziresh As New SqlCommand
            Dim intAffectedRows As Integer

            Try
                'open connec
                cnPaziresh.Open()
                'set cmd
                cmPaziresh.Connection = cnPaziresh
                cmPaziresh.CommandText = "DELETE FROM Paziresh" & vbCrLf & "WHERE(idPaziresh = @idPaziresh ) "
                ' The first cell of the first selected row is used as idPaziresh, so that column
                ' must hold the key. Any other selected rows are left untouched.
                cmPaziresh.Parameters.AddWithValue("@idPaziresh", DataGridView1.SelectedRows(0).Cells(0).Value)
                'execute cmd
                intAffectedRows = cmPaziresh.ExecuteNonQuery()
                If intAffectedRows > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت حذف شد")
                End If
            Catch ex As SqlException
                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                'close connec
                cnPaziresh.Close()
            End Try

            ' The table is refilled so the deleted row disappears from the grid. This is skipped
            ' when the delete raised an error.
            Me.PazireshTableAdapter.Fill(Me.BimarestanDataSet.Paziresh)
        End If

    End Sub
End Class
