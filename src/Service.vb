' Maintains the Service table through a grid bound to a typed dataset, which the table adapter
' fills on load and again after each successful insert or delete. Inserts and deletes run as
' parameterized SQL commands on their own connection, so the grid only shows their effect after
' that refill. Grid edits are written back through the adapter instead. A SQL error shows its
' message, and the insert or delete handler then exits without refilling.
Imports System.Data.SqlClient

Public Class Service
    Private Sub Service_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ServiceTableAdapter.Fill(Me.BimarestanDataSet.Service)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()

    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Dim cnt As New SqlConnection(My.MySettings.Default.BimarestanConnectionString)
        Dim cm As New SqlCommand
        ' An empty name is rejected before any connection opens, but a name of only spaces passes
        ' this check.
        If NameTextBox.Text = "" Then


            MessageBox.Show("مشخصات خود را کامل وارد نمایید")
            Exit Sub

        Else


            Try
                cnt.Open()
                cm.Connection = cnt
                cm.CommandText = "INSERT INTO Service (name)" & vbCrLf &
                " VALUES(@name)"
                ' The name is sent as a parameter, so its text is never spliced into the SQL.
                cm.Parameters.AddWithValue("@name", NameTextBox.Text)
                Dim RowAffected As Integer
                RowAffected = cm.ExecuteNonQuery()
                If RowAffected > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
                End If
            Catch ex As SqlException
                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                ' This also runs when the catch's Exit Sub leaves early, so the connection is
                ' closed on both paths.
                cnt.Close()
            End Try
        End If

        ' Clearing the box and refilling the grid happen only on the success path, so a SQL error
        ' leaves the typed name in place.
        NameTextBox.Text = ""
        Me.ServiceTableAdapter.Fill(Me.BimarestanDataSet.Service)

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Only edits made in the grid are saved here, the row still in edit included; insert and
        ' delete go straight to SQL.
        Me.ServiceBindingSource.EndEdit()
        Try
            Me.ServiceTableAdapter.Update(Me.BimarestanDataSet.Service)
        Catch ex As SqlException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Only rows that are selected as whole rows count here.
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")

        Else
            Dim cnt As New SqlConnection(My.MySettings.Default.BimarestanConnectionString)
            Dim cm As New SqlCommand
            Try
                cnt.Open()
                cm.Connection = cnt
                cm.CommandText = "DELETE FROM Service" & vbCrLf &
                "WHERE(idService = @idService ) "
                ' The id is read from the first cell of the first selected row, so only one row is
                ' deleted even when several are selected.
                cm.Parameters.AddWithValue("@idService", DataGridView1.SelectedRows(0).Cells(0).Value)
                Dim RowAffected As Integer
                RowAffected = cm.ExecuteNonQuery()
                If RowAffected > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت حذف شد")
                End If
            Catch ex As SqlException
                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                cnt.Close()
            End Try
            ' The grid is refilled even when no row matched the id.
            Me.ServiceTableAdapter.Fill(Me.BimarestanDataSet.Service)

        End If

    End Sub
End Class
