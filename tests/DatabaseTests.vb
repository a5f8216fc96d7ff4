Imports System.Data.SqlClient

' These run against the SQL Server that SI_DBConnectionString names (the stand-in in stubs/SqlServer).
Public Class DatabaseTests

    ''' <summary>
    ''' These are 12 hex digits of a fresh GUID, so each test's rows get keys that differ from those
    ''' of other tests and earlier runs sharing the same database, and LIKE or Select filters on the
    ''' key find only this test's rows.
    ''' </summary>
    Private Shared Function NewKey() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    <Fact>
    Public Sub TheLoginDetailsWindowListsTheUsersInItsGrid()
        Dim name = NewKey()
        ModProcedure.SetConnection()
        ' SetConnection must run first, because the insert goes through the shared
        ' ModProcedure.con that it opens.
        Dim insert As New SqlCommand("INSERT INTO users (Username, Password) VALUES (@Username, @Password)", ModProcedure.con)
        insert.Parameters.AddWithValue("@Username", name)
        insert.Parameters.AddWithValue("@Password", "secret")
        insert.ExecuteNonQuery()

        Using form As New frmLoginDetails()
            form.Show()
            Dim grid = CType(form.Controls("DataGridView1"), DataGridView)

            Assert.Equal({"User Name", "Password"}, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
            ' The row is found by its raw user name in cell 0, but the password is checked only
            ' through FormattedValue, so the grid masks it as eight asterisks whatever is stored.
            Assert.Contains(grid.Rows.Cast(Of DataGridViewRow), Function(r) name.Equals(r.Cells(0).Value) AndAlso "********".Equals(r.Cells(1).FormattedValue))
        End Using
    End Sub

    <Fact>
    Public Sub SetConnectionOpensANewSharedConnectionAndClosesTheOldOne()
        ModProcedure.SetConnection()
        Dim first = ModProcedure.con
        ModProcedure.SetConnection()

        Assert.Equal(ConnectionState.Open, ModProcedure.con.State)
        ' The second call leaves con on a new open connection, and the object saved from the first
        ' call must now be closed rather than still open.
        Assert.Equal(ConnectionState.Closed, first.State)
    End Sub

    <Fact>
    Public Sub FillListViewTakesTheFirstColumnAsTextAndTheOthersAsSubItems()
        Dim key = NewKey()
        Dim adapter As New OrderInfoTableAdapter()
        ' Arguments follow the column order seen in the test below: key, date, status, customer
        ' number, customer name, subtotal, tax percentage, tax amount and total. Row a gets only
        ' Ann and subtotal 5, and row b gets only a tax percentage of 2.5.
        adapter.Insert(key & "a", Nothing, Nothing, Nothing, "Ann", 5, Nothing, Nothing, Nothing)
        adapter.Insert(key & "b", Nothing, Nothing, Nothing, Nothing, Nothing, 2.5, Nothing, Nothing)
        ModProcedure.SetConnection()
        Dim query As New SqlCommand("SELECT CustomerName, OrderNo, SubTotal, TaxPerecentage FROM OrderInfo WHERE OrderNo LIKE @Key ORDER BY OrderNo", ModProcedure.con)
        query.Parameters.AddWithValue("@Key", key & "%")
        Dim list As New ListView()

        Using reader = query.ExecuteReader()
            ModProcedure.FillListView(list, reader)
        End Using

        ' CustomerName is the first selected column, so it becomes the item text. A NULL shows as
        ' an empty string, so row a reads Ann, its key, 5 and empty, and row b reads empty, its
        ' key, empty and 2.5.
        Assert.Equal({"Ann", key & "a", "5", ""}, list.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        Assert.Equal({"", key & "b", "", "2.5"}, list.Items(1).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
    End Sub

    <Fact>
    Public Sub OrderInfoTableAdapterInsertsReadsUpdatesAndDeletesAnOrder()
        Dim adapter As New OrderInfoTableAdapter()
        Dim key = NewKey()

        Assert.Equal(1, adapter.Insert(key, "15/12/2026", "Pending", "C1", "Ann", 100, 18.0, 18, 118))
        Assert.Equal(18.0, adapter.GetData().Select("OrderNo = '" & key & "'").Single()("TaxPerecentage"))

        ' New values come first, then the key and the original values of every column; one row is
        ' expected to change because the originals match what Insert stored.
        Assert.Equal(1, adapter.Update("16/12/2026", "Paid", "C1", "Ann", 100, 18.0, 18, 118, key, "15/12/2026", "Pending", "C1", "Ann", 100, 18.0, 18, 118))
        Dim table As New SI_DBDataSet.OrderInfoDataTable()
        adapter.Fill(table)
        Dim row = table.Select("OrderNo = '" & key & "'").Single()
        Assert.Equal("Paid", row("OrderStatus"))

        row("TotalAmount") = 120
        ' Only TotalAmount changed in the filled table, so Update writes back exactly that one
        ' modified row.
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal(120, adapter.GetData().Select("OrderNo = '" & key & "'").Single()("TotalAmount"))

        Assert.Equal(1, adapter.Delete(key, "16/12/2026", "Paid", "C1", "Ann", 100, 18.0, 18, 120))
        Assert.Empty(adapter.GetData().Select("OrderNo = '" & key & "'"))
    End Sub

    <Fact>
    Public Sub OrderInfoTableAdapterRefusesANothingKeyADuplicateKeyAndAStaleRow()
        Dim adapter As New OrderInfoTableAdapter()
        Dim key = NewKey()
        ' A Nothing key is expected to fail with ArgumentNullException in the adapter, not with an
        ' error from the server.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))

        adapter.Insert(key, Nothing, Nothing, Nothing, Nothing, 1, Nothing, Nothing, Nothing)
        ' Inserting the same key a second time must fail on the server and arrive as a
        ' SqlException.
        Assert.Throws(Of SqlException)(Function() adapter.Insert(key, Nothing, Nothing, Nothing, Nothing, 1, Nothing, Nothing, Nothing))

        Dim table = adapter.GetData()
        Assert.Equal(1, adapter.Update(Nothing, "Changed", Nothing, Nothing, 1, Nothing, Nothing, Nothing, key, Nothing, Nothing, Nothing, Nothing, 1, Nothing, Nothing, Nothing))
        table.Select("OrderNo = '" & key & "'").Single()("SubTotal") = 2
        ' The table was read before the direct update set OrderStatus to Changed, so its original
        ' values no longer match the stored row; no row is affected and the adapter is expected to
        ' throw DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
    End Sub

    <Fact>
    Public Sub StockTableAdapterInsertsReadsUpdatesAndDeletesStock()
        Dim adapter As New StockTableAdapter()
        Dim key = NewKey()

        Assert.Equal(1, adapter.Insert(key, "P1", "Tea", "Drinks", "1 kg", "15/12/2026", 2, 10, 20))
        Assert.Equal("Tea", adapter.GetData().Select("StockID = '" & key & "'").Single()("ProductName"))

        Assert.Equal(1, adapter.Update("P1", "Green Tea", "Drinks", "1 kg", "15/12/2026", 2, 10, 20, key, "P1", "Tea", "Drinks", "1 kg", "15/12/2026", 2, 10, 20))
        Dim data As New SI_DBDataSet()
        adapter.Fill(CType(data.Tables("Stock"), SI_DBDataSet.StockDataTable))
        Dim row = data.Tables("Stock").Select("StockID = '" & key & "'").Single()
        Assert.Equal("Green Tea", row("ProductName"))

        row("Cartons") = 3
        ' Update is given the whole dataset here rather than a table, and it finds the Stock table
        ' with its single modified row.
        Assert.Equal(1, adapter.Update(data))
        Assert.Equal(3, adapter.GetData().Select("StockID = '" & key & "'").Single()("Cartons"))

        Assert.Equal(1, adapter.Delete(key, "P1", "Green Tea", "Drinks", "1 kg", "15/12/2026", 3, 10, 20))
        Assert.Empty(adapter.GetData().Select("StockID = '" & key & "'"))
    End Sub
End Class
