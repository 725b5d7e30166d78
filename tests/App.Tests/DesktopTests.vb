Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' One class, so that the test that adds customers never runs beside one that counts them.
Public Class DesktopTests

    Private Shared Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Using connection As New Npgsql.NpgsqlConnection(GridTest.Settings.Default.ConnectionString),
              command As New Npgsql.NpgsqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, values(i))
            Next
            connection.Open()
            Dim table As New DataTable()
            table.Load(command.ExecuteReader())
            Return table
        End Using
    End Function

    <Fact>
    Public Sub ProgramStartsWithForm1()
        ' The application type is not public, so reflection creates it and runs its main-form
        ' setup without starting a message loop.
        Dim app = Activator.CreateInstance(GetType(GridTest.Form1).Assembly.GetType("My.MyApplication"), True)
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Using form = DirectCast(app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
            Assert.IsType(Of GridTest.Form1)(form)
            Assert.Equal("Form1", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GridShowsTheCustomersInTheBoundColumns()
        Dim customers = Query("SELECT * FROM Customers ORDER BY cust_pk")
        Using form As New GridTest.Form1()
            form.Show()
            Dim grid = form.DataGridView1
            ' The grid shows one more row than the table has, the blank row for adding entries,
            ' hence the minus one.
            Assert.Equal(customers.Rows.Count, grid.Rows.Count - 1)
            For Each column As DataGridViewColumn In grid.Columns
                Dim index = column.Index
                ' Column 0 is skipped because the next test expects it to show last names rather
                ' than the bound value. Row 2 is a sample, so at least three customers must exist.
                If index > 0 Then Assert.Equal(customers.Rows(2)(column.DataPropertyName), grid.Rows(2).Cells(index).Value)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LookUpColumnShowsLastNamesAndPickingOneSetsTheRowsCustomer()
        Using form As New GridTest.Form1()
            form.Show()
            Dim grid = form.DataGridView1
            Dim table = form.CustomersBO1.CurrentDataTable
            For i = 0 To table.Rows.Count - 1
                Assert.Equal(table.Rows(i)("cust_LastName"), grid.Rows(i).Cells(0).FormattedValue)
            Next

            ' Editing row 1's lookup cell must open the list on that row's own key and, once item
            ' 2 is picked, store item 2's key.
            grid.CurrentCell = grid.Rows(1).Cells(0)
            grid.BeginEdit(True)
            Dim combo = DirectCast(grid.EditingControl, ComboBox)
            Assert.Equal(table.Rows(1)("cust_pk"), combo.SelectedValue)
            Assert.Equal(table.Rows.Count, combo.Items.Count)
            combo.SelectedIndex = 2
            grid.EndEdit()
            Assert.False(grid.IsCurrentCellInEditMode)
            ' Item 2 of the list is matched against row 2 of CustomersBO2's table, so the list
            ' must keep that table's row order.
            Assert.Equal(form.CustomersBO2.CurrentDataTable.Rows(2)("cust_pk"), table.Rows(1)("cust_pk"))
            Assert.Equal(table.Rows(2)("cust_LastName"), grid.Rows(1).Cells(0).FormattedValue)
        End Using
    End Sub

    <Fact>
    Public Sub FillTop100TakesTheHundredLowestKeys()
        ' Inserted in descending order, so that the table's own order is not the keys' order.
        Query("INSERT INTO Customers (cust_pk, ""cust_LastName"") SELECT n, 'Extra' FROM generate_series(@p0, @p1, -1) AS n", 1200, 1001)
        Try
            ' The expected keys are sorted in memory, so the check does not rely on the database
            ' ordering that FillTop100 itself uses.
            Dim keys = Query("SELECT cust_pk FROM Customers").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))).OrderBy(Function(k) k).Take(100)
            Dim customers As New GridTest.CustomersBO(New System.ComponentModel.Container())
            customers.FillTop100()
            Assert.Equal(keys, customers.CurrentDataTable.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("cust_pk"))))
        Finally
            ' Cleanup sits in Finally so that keys 1001 to 1200 never reach the tests that count
            ' customers. It assumes all other keys are below 1001.
            Query("DELETE FROM Customers WHERE cust_pk >= @p0", 1001)
        End Try
    End Sub

End Class
