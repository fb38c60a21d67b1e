''' <summary>
''' Checks that typed Customers rows get CustomerId 0, 1 in order of adding, and that a column left
''' Nothing reports null and throws StrongTypingException when read.
''' </summary>
Public Class CustomersTests
    <Fact>
    Public Sub AddCustomersRowNumbersCustomerIdFromZero()
        Dim ds = NewSample()
        Dim ann = ds.Customers(0)
        Dim bob = ds.Customers(1)
        Assert.Equal(0, ann.CustomerId)
        Assert.Equal(1, bob.CustomerId)
        Assert.Equal("62701", ann.Zip)
    End Sub

    <Fact>
    Public Sub ColumnLeftNothingIsNullAndThrowsWhenRead()
        Dim bob = NewSample().Customers(1)
        Assert.False(bob.IsNameNull())
        Assert.True(bob.IsCityNull())
        Assert.Throws(Of StrongTypingException)(Function() bob.City)
    End Sub
End Class
