' Maintains the Bakhsh table: the grid shows the typed dataset, which the table adapter fills when
' the form loads and again after each successful insert or delete. Inserts and deletes run their
' own parameterised SQL on a new connection and bypass the dataset, so only that refill makes
' their result visible. Edits made in the grid are saved through the adapter's Update instead.
Imports System.Data.SqlClient
Public Class Bakhsh

    Private Sub Bakhsh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BakhshTableAdapter.Fill(Me.BimarestanDataSet.Bakhsh)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Dim cn As New SqlConnection(My.MySettings.Default.BimarestanConnectionString)
        Dim cm As New SqlCommand

        Dim row As Integer
        ' An empty name stops the insert before any connection opens, but text made only of spaces
        ' still gets through.
        If Me.NameTextBox.Text = "" Then
            MessageBox.Show("مشخصات خود را کامل وارد نمایید")
            Exit Sub
        Else
            Try
                cn.Open()
                cm.Connection = cn
                cm.CommandText = " INSERT INTO Bakhsh (name)" & vbNewLine & _
                                 " VALUES(@name)"
                cm.Parameters.AddWithValue("@name", Me.NameTextBox.Text)

                ' ExecuteNonQuery returns the number of rows affected, so the success message
                ' appears only when at least one row was inserted.
                row = cm.ExecuteNonQuery()
                If row > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
                End If
            Catch ex As SqlException
                MessageBox.Show(ex.Message)
                ' Finally still closes the connection before Exit Sub returns, and the refill
                ' below is skipped after a failed insert.
                Exit Sub
            Finally
                cn.Close()
            End Try
        End If
        Me.BakhshTableAdapter.Fill(Me.BimarestanDataSet.Bakhsh)
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Writes the grid's added, changed and deleted rows back to the database, the row still
        ' in edit included.
        Me.BakhshBindingSource.EndEdit()
        Try
            ' An update failure only shows the error, and no refill follows in either case.
            Me.BakhshTableAdapter.Update(Me.BimarestanDataSet.Bakhsh)
        Catch ex As SqlException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
            Exit Sub
        End If
        Dim cn As New SqlConnection(My.MySettings.Default.BimarestanConnectionString)
        Dim cm As New SqlCommand
        Dim row As Integer


        Try
            cn.Open()
            cm.Connection = cn
            cm.CommandText = "DELETE FROM Bakhsh" & vbNewLine & _
                             "WHERE(idBakhsh = @idBakhsh ) "
            ' Only the first cell of the first selected row is passed as idBakhsh, even when
            ' several rows are selected.
            cm.Parameters.AddWithValue("@idBakhsh", Me.DataGridView1.SelectedRows(0).Cells(0).Value)

            row = cm.ExecuteNonQuery
            ' When no row matches the key, nothing is shown, but the grid is still refilled.
            If row > 0 Then
                MessageBox.Show("اطلاعات با موفقیت حذف شد")
            End If
        Catch ex As SqlException
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            cn.Close()
        End Try
        Me.BakhshTableAdapter.Fill(Me.BimarestanDataSet.Bakhsh)
    End Sub
End Class
