''' <summary>
''' Checks the generated entity classes in memory, with no database. Factory methods set each key. A
''' link set from one side is expected at the other: an order added to a customer's OrderInfoes, a
''' bill's Customer and a stock's Product. PropertyChanged must fire only for a real change, and
''' setting a key to Nothing must throw ConstraintException.
''' </summary>
Public Class EntityTests

    <Fact>
    Public Sub EntitiesAreCreatedRelatedFromEitherSideAndTracked()
        Dim customer = Sales_and_Inventory_System.Customer.CreateCustomer("C1")
        Dim order = OrderInfo.CreateOrderInfo("O1")
        Dim bill = BillInfo.CreateBillInfo("B1")
        Dim product = Sales_and_Inventory_System.Product.CreateProduct("P1")
        Dim stock = Sales_and_Inventory_System.Stock.CreateStock("S1")

        customer.OrderInfoes.Add(order)
        bill.Customer = customer
        stock.Product = product

        Assert.Same(customer, order.Customer)
        Assert.Same(bill, customer.BillInfoes.Single())
        Assert.Same(stock, product.Stocks.Single())

        Dim changed As New List(Of String)
        AddHandler order.PropertyChanged, Sub(sender, e) changed.Add(e.PropertyName)
        order.SubTotal = 100
        ' OrderNo is set to the value it already has, so the test expects no PropertyChanged for
        ' it and only SubTotal is recorded.
        order.OrderNo = "O1"
        Assert.Equal({"SubTotal"}, changed)
    End Sub

    <Fact>
    Public Sub KeysRefuseNothingOnceSet()
        Assert.Throws(Of ConstraintException)(Sub() Sales_and_Inventory_System.Customer.CreateCustomer("C1").CustomerNo = Nothing)
        Assert.Throws(Of ConstraintException)(Sub() Sales_and_Inventory_System.Stock.CreateStock("S1").StockID = Nothing)
        Assert.Throws(Of ConstraintException)(Sub() BillInfo.CreateBillInfo("B1").BillNo = Nothing)
    End Sub
End Class
