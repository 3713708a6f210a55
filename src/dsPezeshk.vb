' The DataSet that sdaPezeshk fills (Paziresh): each doctor's id, and name and family as namePezeshk.
Public Class dsPezeshk
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Dim table = Me.Tables.Add("Pezeshk")
        table.Columns.Add("idPezeshk", GetType(Integer))
        table.Columns.Add("namePezeshk", GetType(String))
    End Sub
End Class
