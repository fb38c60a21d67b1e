''' <summary>
''' Sends the sample through XmlSerializer, BinaryFormatter and Copy and checks with AssertSample
''' that rows, relation and Total survive; Clone is expected to keep the schema without rows.
''' </summary>
Public Class TransportTests
    <Fact>
    Public Sub XmlSerializerRoundTripKeepsTheData()
        Dim serializer As New XmlSerializer(GetType(DsXmlDbDemo))
        Dim writer As New StringWriter
        serializer.Serialize(writer, NewSample())
        AssertSample(CType(serializer.Deserialize(New StringReader(writer.ToString())), DsXmlDbDemo))
    End Sub

    <Fact>
    Public Sub FormatterRoundTripThroughSerializationConstructorKeepsTheData()
        Dim formatter As New BinaryFormatter
        Dim stream As New MemoryStream
        formatter.Serialize(stream, NewSample())
        ' Rewinds the stream, since deserializing reads from the current position, which is at the
        ' end after writing.
        stream.Position = 0
        AssertSample(CType(formatter.Deserialize(stream), DsXmlDbDemo))
    End Sub

    <Fact>
    Public Sub CopyKeepsTheData()
        AssertSample(CType(NewSample().Copy(), DsXmlDbDemo))
    End Sub

    <Fact>
    Public Sub CloneHasNoRowsAndComputesTotal()
        Dim clone = CType(NewSample().Clone(), DsXmlDbDemo)
        Assert.Equal(0, clone.Orders.Count)
        AssertComputesTotal(clone)
    End Sub
End Class
