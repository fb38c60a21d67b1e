Public Class CustomersTests
    <Fact>
    Public Sub AddCustomersRowNumbersCustomerIdFromZero()
        Dim ds As New DsXmlDbDemo
        Dim ann = ds.Customers.AddCustomersRow("Ann", "1 Main St", Nothing, "Springfield", "IL", "62701")
        Dim bob = ds.Customers.AddCustomersRow("Bob", Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.Equal(0, ann.CustomerId)
        Assert.Equal(1, bob.CustomerId)
        Assert.Equal("62701", ann.Zip)
    End Sub

    <Fact>
    Public Sub ColumnLeftNothingIsNullAndThrowsWhenRead()
        Dim ds As New DsXmlDbDemo
        Dim bob = ds.Customers.AddCustomersRow("Bob", Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.False(bob.IsNameNull())
        Assert.True(bob.IsCityNull())
        Assert.Throws(Of StrongTypingException)(Function() bob.City)
    End Sub
End Class
