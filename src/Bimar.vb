' Manages patient records in a form whose grid is bound to a dataset table. Inserts and deletes go
' straight to the database through parameterised commands. Each of these opens its own connection,
' closes it in Finally, and then refills the dataset so the grid shows the stored rows. Grid edits
' take a separate path and are written back in bulk by the table adapter.
Imports System.Data.SqlClient
Public Class Bimar

    Private Sub Bimar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BimarTableAdapter.Fill(Me.BimarestanDataSet.Bimar)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Dim connect As New SqlConnection(My.MySettings.Default.BimarestanConnectionString)
        Dim cmd As New SqlCommand
        Dim t As Integer
        ' Any blank box stops the insert before a connection is opened; a box holding only spaces
        ' still counts as filled.
        If NameTextBox.Text = "" OrElse FamilyTextBox.Text = "" OrElse TellTextBox.Text = "" OrElse AddressTextBox.Text = "" OrElse IidTextBox.Text = "" OrElse CommentTextBox.Text = "" Then
            MessageBox.Show("مشخصات خود را کامل وارد نمایید")
            Exit Sub
        Else
            Try
                connect.Open()
                cmd.Connection = connect
                cmd.CommandText = " INSERT INTO Bimar (name, family, iid, tell, Address, comment)" & vbCrLf & _
                                  " VALUES(@name, @family, @iid, @tell, @Address, @comment)"
                cmd.Parameters.AddWithValue("@name", Me.NameTextBox.Text)
                cmd.Parameters.AddWithValue("@family", Me.FamilyTextBox.Text)
                cmd.Parameters.AddWithValue("@iid", Me.IidTextBox.Text)
                cmd.Parameters.AddWithValue("@tell", Me.TellTextBox.Text)
                cmd.Parameters.AddWithValue("@Address", Me.AddressTextBox.Text)
                cmd.Parameters.AddWithValue("@comment", Me.CommentTextBox.Text)
                ' ExecuteNonQuery returns the number of affected rows, so a stored row gives 1,
                ' and the success message appears only when the count is above zero.
                t = cmd.ExecuteNonQuery
                If t > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
                End If
            Catch ex As SqlException
                MessageBox.Show(ex.Message)
                ' Leaving here skips the clearing and refill below, so the typed values stay for
                ' another try, while Finally still closes the connection.
                Exit Sub
            Finally
                connect.Close()
            End Try
        End If
        ' The boxes are cleared once the patient is stored.
        NameTextBox.Text = ""
        FamilyTextBox.Text = ""
        TellTextBox.Text = ""
        AddressTextBox.Text = ""
        IidTextBox.Text = ""
        CommentTextBox.Text = ""
        ' The insert bypassed the dataset, so the table is reloaded from the database for the new
        ' row to appear in the grid.
        Me.BimarTableAdapter.Fill(Me.BimarestanDataSet.Bimar)

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' The adapter writes back every grid edit, addition and deletion still pending in the
        ' table, the row still in edit included.
        Me.BimarBindingSource.EndEdit()
        Try
            ' On a database error the message is shown and the changes that were not sent stay
            ' pending in the table, so pressing again retries them.
            Me.BimarTableAdapter.Update(Me.BimarestanDataSet.Bimar)
        Catch ex As SqlException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' SelectedRows holds only whole selected rows, so a single selected cell leaves it empty
        ' and ends here.
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
            Exit Sub
        End If
        Dim connect As New SqlConnection(My.MySettings.Default.BimarestanConnectionString)
        Dim cmd As New SqlCommand
        Dim t As Integer
        Try
            connect.Open()
            cmd.Connection = connect
            cmd.CommandText = "DELETE FROM Bimar" & vbCrLf & _
                              "WHERE(idBimar = @idBimar ) "
            ' The key is taken from the first cell of the first selected row, so the grid's first
            ' column must hold idBimar; with several rows selected, only that one row is deleted.
            cmd.Parameters.AddWithValue("@idBimar", DataGridView1.SelectedRows(0).Cells(0).Value)
            t = cmd.ExecuteNonQuery
            If t > 0 Then
                MessageBox.Show("اطلاعات با موفقیت حذف شد")
            End If
        Catch ex As SqlException
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            connect.Close()
        End Try
        ' The refill takes the deleted row out of the grid; a database error exits above and skips
        ' it.
        Me.BimarTableAdapter.Fill(Me.BimarestanDataSet.Bimar)
    End Sub

End Class
