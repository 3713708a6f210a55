' The DataSet that sdaBimar fills (Paziresh, ServiceBimar): the chosen patient's row of Bimar.
Public Class DSbimar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Dim table = Me.Tables.Add("Bimar")
        table.Columns.Add("idBimar", GetType(Integer))
        table.Columns.Add("name", GetType(String))
        table.Columns.Add("family", GetType(String))
        table.Columns.Add("iid", GetType(Integer))
        table.Columns.Add("tell", GetType(String))
        table.Columns.Add("Address", GetType(String))
        table.Columns.Add("comment", GetType(String))
    End Sub
End Class
