' Test helper: sends a data set through each way a caller saves and loads it.
Module RoundTrip

    ''' <summary>
    ''' Writes the set and its schema to text, then reads that text into a new, empty T; the New
    ''' constraint is what lets this code create that instance.
    ''' </summary>
    Function ThroughXmlFile(Of T As {DataSet, New})(ds As T) As T
        Dim text As New StringWriter()
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim loaded As New T()
        loaded.ReadXml(New StringReader(text.ToString()))
        Return loaded
    End Function

    Function ThroughXmlSerializer(Of T As DataSet)(ds As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), T)
    End Function

    Function ThroughBinaryFormatter(Of T As DataSet)(ds As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Rewinds the stream so Deserialize starts at the first byte written instead of at the
        ' end.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

End Module
