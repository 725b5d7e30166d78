Namespace GridTest
''' <summary>
''' The customers business object: rows of the Customers table.
''' </summary>
Public Class CustomersBO
    Inherits MicroFour.StrataFrame.Business.BusinessLayer

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    ''' <summary>
    ''' Fills the object with the first 100 customers, lowest cust_pk first.
    ''' </summary>
    Public Sub FillTop100()
        Using connection As New Npgsql.NpgsqlConnection(My.Settings.ConnectionString)
            connection.Open()
            Me.FillDataTable(New Npgsql.NpgsqlCommand("SELECT * FROM Customers ORDER BY cust_pk LIMIT 100", connection))
        End Using
    End Sub

End Class
End Namespace
