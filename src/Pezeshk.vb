' Lists the Pezeshk table in a grid bound to BimarestanDataSet and lets the user add, remove and
' edit its rows. Inserts and deletes go straight to the database through parameterized commands on
' a connection opened and closed within each click. After a successful write, the dataset table is
' refilled so the grid matches the database. Edits typed into the grid stay in the dataset until
' btnUpdate sends them through the table adapter.
Imports System.Data.SqlClient
Public Class Pezeshk


    Private Sub Pezeshk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the table the grid is bound to; the insert and delete handlers refill this same
        ' table after writing.
        Me.PezeshkTableAdapter.Fill(Me.BimarestanDataSet.Pezeshk)

    End Sub
   
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Dim SqlConnection1 As New SqlClient.SqlConnection( _
            My.MySettings.Default.BimarestanConnectionString)
        Dim cmd As New SqlClient.SqlCommand

        ' Only the six text boxes are required; the two combo boxes are not checked, so their text
        ' is sent as it is.
        If NameTextBox.Text = "" OrElse FamilyTextBox.Text = "" OrElse TellTextBox.Text = "" _
        OrElse AddressTextBox.Text = "" OrElse SabegheTextBox.Text = "" OrElse CommentTextBox.Text = "" Then
            MessageBox.Show("مشخصات خود را کامل وارد نمایید")
            Exit Sub
        Else
            Dim i As Integer
            Try
                SqlConnection1.Open()
                cmd.Connection = SqlConnection1

                cmd.CommandText = "INSERT INTO Pezeshk (name, family, sabeghe, takhasos, RozeHozor, tell, address, comment)" & vbCrLf & _
                                  " VALUES(@name,@family,@sabeghe,@takhasos,@RozeHozor,@tell,@address,@comment)"
                cmd.Parameters.AddWithValue("@name", NameTextBox.Text)
                cmd.Parameters.AddWithValue("@family", FamilyTextBox.Text)
                cmd.Parameters.AddWithValue("@sabeghe", SabegheTextBox.Text)
                cmd.Parameters.AddWithValue("@takhasos", cmbTakhasos.Text)
                cmd.Parameters.AddWithValue("@RozeHozor", cmbRozeHozor.Text)
                cmd.Parameters.AddWithValue("@tell", TellTextBox.Text)
                cmd.Parameters.AddWithValue("@address", AddressTextBox.Text)
                cmd.Parameters.AddWithValue("@comment", CommentTextBox.Text)
                ' ExecuteNonQuery returns the number of affected rows, so a one-row insert gives 1
                ' and shows the message; 0 shows nothing but still clears and refreshes.
                i = cmd.ExecuteNonQuery
                If i > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
                End If
            Catch ex As SqlClient.SqlException
                ' Only SqlException is caught; Exit Sub keeps the typed values for another try,
                ' and Finally still closes the connection.
                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                SqlConnection1.Close()
            End Try
        End If

        ' The boxes are cleared once the doctor is stored.
        NameTextBox.Text = ""
        FamilyTextBox.Text = ""
        TellTextBox.Text = ""
        AddressTextBox.Text = ""
        SabegheTextBox.Text = ""
        CommentTextBox.Text = ""

        ' Reloading brings in the new row with its idPezeshk, which the insert does not set and
        ' the delete handler reads from the grid.
        PezeshkTableAdapter.Fill(Me.BimarestanDataSet.Pezeshk)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
        Else
            Dim SqlConnection1 As New SqlClient.SqlConnection( _
            My.MySettings.Default.BimarestanConnectionString)
            Dim cmd As New SqlClient.SqlCommand
            Dim i As Integer
            Try
                SqlConnection1.Open()
                cmd.Connection = SqlConnection1
                cmd.CommandText = "DELETE FROM Pezeshk" & vbCrLf & "WHERE(idPezeshk =@idPezeshk ) "
                ' Only the first selected row is removed, and its first cell is taken as the key,
                ' so that column must stay first in the grid.
                cmd.Parameters.AddWithValue("@idPezeshk", DataGridView1.SelectedRows(0).Cells(0).Value)
                i = cmd.ExecuteNonQuery
                If i > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت حذف شد")
                End If
            Catch ex As SqlClient.SqlException
                MessageBox.Show(ex.Message)
                Exit Sub
            Finally
                SqlConnection1.Close()
            End Try

            ' Runs only after a delete that raised no SqlException, because the Catch exits first.
            PezeshkTableAdapter.Fill(Me.BimarestanDataSet.Pezeshk)

        End If

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' This saves only edits made in the grid's dataset rows, the row still in edit included.
        ' Inserts and deletes were already written by the direct commands.
        PezeshkBindingSource.EndEdit()
        Try
            ' The adapter writes each added, changed or deleted dataset row with its own commands;
            ' a database error is only shown.
            PezeshkTableAdapter.Update(Me.BimarestanDataSet.Pezeshk)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message)
        End Try
      
    End Sub    

End Class
