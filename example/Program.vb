''' <summary>
''' Keeps customers and their orders in an XML file:
''' FILE [CUSTOMER ITEM QUANTITY PRICE] loads FILE, adds the order when one is given, saves and lists them.
''' </summary>
Module Program
    ''' <summary>
    ''' Returns 0 on success and 1 on a wrong argument count or a DataException or XmlException,
    ''' reporting the error's type name and message; other exceptions are not caught here.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length <> 1 AndAlso args.Length <> 5 Then
            Console.Error.WriteLine("usage: FILE [CUSTOMER ITEM QUANTITY PRICE]")
            Return 1
        End If
        Try
            Dim ds As New DsXmlDbDemo
            ' A missing file starts an empty dataset, and the file is then only created if an
            ' order is added.
            If File.Exists(args(0)) Then ds.ReadXml(args(0))
            If args.Length = 5 Then
                Dim customer As DsXmlDbDemo.CustomersRow = Nothing
                For Each row As DsXmlDbDemo.CustomersRow In ds.Customers
                    ' Name is tested for null first because reading a null typed column throws;
                    ' the loop ends on the last customer with the name.
                    If Not row.IsNameNull() AndAlso row.Name = args(1) Then customer = row
                Next
                ' A new customer gets only a name, and its other five columns are left null.
                If customer Is Nothing Then customer = ds.Customers.AddCustomersRow(args(1), Nothing, Nothing, Nothing, Nothing, Nothing)
                ' For example, Ann Pen 3 2.5 adds an order that is listed as 3 x 2.5 = 7.5.
                ds.Orders.AddOrdersRow(customer, args(2), CInt(args(3)), CDbl(args(4)))
                ds.WriteXml(args(0))
            End If
            For Each customer As DsXmlDbDemo.CustomersRow In ds.Customers
                Console.WriteLine($"{customer.CustomerId} {customer.Name}")
                ' GetOrdersRows finds this customer's orders through the CustomerId relation.
                For Each order In customer.GetOrdersRows()
                    Console.WriteLine($"    {order.Item}: {order.Quantity} x {order.Price} = {order.Total}")
                Next
            Next
            Return 0
        Catch ex As Exception When TypeOf ex Is DataException OrElse TypeOf ex Is XmlException
            Console.Error.WriteLine($"{ex.GetType().Name}: {ex.Message}")
            Return 1
        End Try
    End Function
End Module
