''' <summary>
''' Checks that the typed Customers and Orders tables raise their row events with the typed row and
''' the matching DataRowAction; each handler keeps the last event in a local for the asserts.
''' </summary>
Public Class EventsTests
    <Fact>
    Public Sub CustomersRowChangedReachesHandlerWithTypedRowOnAdd()
        Dim ds As New DsXmlDbDemo
        Dim seen As DsXmlDbDemo.CustomersRowChangeEvent = Nothing
        AddHandler ds.Customers.CustomersRowChanged, Sub(sender, e) seen = e
        Dim ann = ds.Customers.AddCustomersRow("Ann", Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.Same(ann, seen.Row)
        Assert.Equal(DataRowAction.Add, seen.Action)
    End Sub

    <Fact>
    Public Sub OrdersRowDeletingReachesHandlerWithTypedRow()
        Dim ds = NewSample()
        Dim widget = ds.Orders(0)
        Dim seen As DsXmlDbDemo.OrdersRowChangeEvent = Nothing
        AddHandler ds.Orders.OrdersRowDeleting, Sub(sender, e) seen = e
        ' Deleting fires before removal, so the handler gets the same row object, which afterwards
        ' is no longer in the table.
        ds.Orders.RemoveOrdersRow(widget)
        Assert.Same(widget, seen.Row)
        Assert.Equal(DataRowAction.Delete, seen.Action)
        Assert.Equal(0, ds.Orders.Count)
    End Sub
End Class
