''' <summary>
''' Checks the dataset's XML form: the sample written to a temp file loads back whole, hand-written
''' XML without Total gets Total computed on load, and an order whose CustomerId matches no customer
''' makes ReadXml throw ConstraintException.
''' </summary>
Public Class XmlFileTests
    <Fact>
    Public Sub WriteXmlAndReadXmlGiveBackCustomersOrdersAndTotal()
        ' GetTempFileName creates the file, and Finally deletes it even when an assert fails.
        Dim xmlFile = Path.GetTempFileName()
        Try
            NewSample().WriteXml(xmlFile)
            Dim loaded As New DsXmlDbDemo
            loaded.ReadXml(xmlFile)
            AssertSample(loaded)
        Finally
            File.Delete(xmlFile)
        End Try
    End Sub

    <Fact>
    Public Sub FileWrittenByHandWithoutTotalGetsTotalOnLoad()
        Dim ds As New DsXmlDbDemo
        ' The elements carry the dataset's namespace; Total is left out, and 4 x 1.25 gives 5 on
        ' load.
        ds.ReadXml(New StringReader(
            "<DsXmlDbDemo xmlns='http://tempuri.org/DsXmlDbDemo.xsd'>" &
            "<Customers><CustomerId>5</CustomerId><Name>Ann</Name></Customers>" &
            "<Orders><OrderId>0</OrderId><CustomerId>5</CustomerId><Item>Pen</Item><Quantity>4</Quantity><Price>1.25</Price></Orders>" &
            "</DsXmlDbDemo>"))
        Dim pen = Assert.Single(ds.Customers(0).GetOrdersRows())
        Assert.Equal(5.0, pen.Total)
    End Sub

    <Fact>
    Public Sub ReadXmlRefusesOrderOfUnknownCustomer()
        Dim ds As New DsXmlDbDemo
        Assert.Throws(Of ConstraintException)(Sub() ds.ReadXml(New StringReader(
            "<DsXmlDbDemo xmlns='http://tempuri.org/DsXmlDbDemo.xsd'>" &
            "<Orders><OrderId>0</OrderId><CustomerId>9</CustomerId><Item>Pen</Item></Orders>" &
            "</DsXmlDbDemo>")))
    End Sub
End Class
