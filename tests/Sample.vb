''' <summary>
''' A DsXmlDbDemo with two customers and one order, and the checks that it came through whole.
''' </summary>
Friend Module Sample
    ''' <summary>
    ''' Ann is filled in all six columns; Bob has only a name, so his other columns stay null; they
    ''' get ids 0 and 1, and Bob has the one order, Widget 3 x 2.5.
    ''' </summary>
    Friend Function NewSample() As DsXmlDbDemo
        Dim ds As New DsXmlDbDemo
        ds.Customers.AddCustomersRow("Ann", "1 Main St", Nothing, "Springfield", "IL", "62701")
        Dim bob = ds.Customers.AddCustomersRow("Bob", Nothing, Nothing, Nothing, Nothing, Nothing)
        ds.Orders.AddOrdersRow(bob, "Widget", 3, 2.5)
        Return ds
    End Function

    ''' <summary>
    ''' Expects exactly the rows NewSample makes, then adds a row so that a dataset that lost the
    ''' Total expression fails.
    ''' </summary>
    Friend Sub AssertSample(ds As DsXmlDbDemo)
        Assert.Equal(2, ds.Customers.Count)
        Assert.Equal("Springfield", ds.Customers(0).City)
        Dim bob = ds.Customers(1)
        Assert.Equal("Bob", bob.Name)
        Dim order = Assert.Single(bob.GetOrdersRows())
        Assert.Same(bob, order.CustomersRow)
        Assert.Equal("Widget", order.Item)
        Assert.Equal(7.5, order.Total)
        AssertComputesTotal(ds)
    End Sub

    Friend Sub AssertComputesTotal(ds As DsXmlDbDemo)
        Dim customer = ds.Customers.AddCustomersRow("Cy", Nothing, Nothing, Nothing, Nothing, Nothing)
        ' 4 x 2.5 gives 10; this adds its own customer, so it also works on an empty clone.
        Assert.Equal(10.0, ds.Orders.AddOrdersRow(customer, "Pen", 4, 2.5).Total)
    End Sub
End Module
