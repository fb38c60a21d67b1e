''' <summary>
''' Exercises Orders through its link to Customers: an order takes its customer's CustomerId, Total
''' follows Price and Quantity, each side leads to the other, an order for an absent customer is
''' refused, and a customer's key change and delete reach its orders.
''' </summary>
Public Class OrdersTests
    <Fact>
    Public Sub AddOrdersRowTakesCustomerIdAndTotalFollowsPriceAndQuantity()
        Dim ds = NewSample()
        Dim bob = ds.Customers(1)
        Dim order = ds.Orders(0)
        Assert.Equal(bob.CustomerId, order.CustomerId)
        ' The sample order is 3 x 2.5 = 7.5; price 4 then gives 12, and quantity 5 gives 20.
        Assert.Equal(7.5, order.Total)
        order.Price = 4
        Assert.Equal(12.0, order.Total)
        order.Quantity = 5
        Assert.Equal(20.0, order.Total)
    End Sub

    <Fact>
    Public Sub GetOrdersRowsAndCustomersRowLeadFromOneToTheOther()
        Dim ds = NewSample()
        Dim ann = ds.Customers(0)
        Dim pen = ds.Orders.AddOrdersRow(ann, "Pen", 1, 1)
        Assert.Same(pen, Assert.Single(ann.GetOrdersRows()))
        Assert.Same(ann, pen.CustomersRow)
        Assert.Same(ds.Customers(1), ds.Orders(0).CustomersRow)
    End Sub

    <Fact>
    Public Sub OrderOfUnknownCustomerIsRefused()
        Dim ds = NewSample()
        Dim order = ds.Orders.NewOrdersRow()
        ' The sample holds only ids 0 and 1, so id 7 breaks the foreign key and the table keeps
        ' its single order.
        order.CustomerId = 7
        order.Item = "Pen"
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.Orders.AddOrdersRow(order))
        Assert.Equal(1, ds.Orders.Count)
    End Sub

    <Fact>
    Public Sub CustomerIdChangeAndDeleteCascadeToItsOrders()
        Dim ds = NewSample()
        Dim ann = ds.Customers(0)
        Dim bob = ds.Customers(1)
        Dim pen = ds.Orders.AddOrdersRow(ann, "Pen", 1, 1)
        Dim widget = ds.Orders(0)
        ' The new key 42 follows into widget, and deleting bob detaches widget while Ann's pen
        ' stays.
        bob.CustomerId = 42
        Assert.Equal(42, widget.CustomerId)
        Assert.Same(bob, widget.CustomersRow)
        bob.Delete()
        Assert.Equal(DataRowState.Detached, widget.RowState)
        Assert.Same(pen, Assert.Single(ds.Orders.Rows.Cast(Of DsXmlDbDemo.OrdersRow)()))
    End Sub
End Class
