''' <summary>
''' Checks the typed TrataImagens data set in the same way. The tests cover adding named photo rows
''' through both overloads, removing rows, and the typed change events. They also cover round trips
''' that must keep the photo bytes exact, the length limit on name, the unset photo, and schema
''' registration. Stored and AssertStored give every round-trip test the same two rows to compare
''' against.
''' </summary>
Public Class TrataImagensTests

    Private Shared Function Stored() As TrataImagens.Database1DataSet
        Dim ds As New TrataImagens.Database1DataSet()
        ds.Information.AddInformationRow("sunset", New Byte() {1, 2, 3})
        Dim row = ds.Information.NewInformationRow()
        row.name = "harbour"
        ' The bytes 0 and 255 are the lowest and highest byte values, so a round trip that altered
        ' either would fail AssertStored.
        row.photo = New Byte() {0, 255}
        ds.Information.AddInformationRow(row)
        Return ds
    End Function

    Private Shared Sub AssertStored(ds As TrataImagens.Database1DataSet)
        Assert.Equal(2, ds.Information.Count)
        Assert.Equal("sunset", ds.Information(0).name)
        ' Assert.Equal compares the arrays element by element, not by reference.
        Assert.Equal(New Byte() {1, 2, 3}, ds.Information(0).photo)
        Assert.Equal("harbour", ds.Information(1).name)
        Assert.Equal(New Byte() {0, 255}, ds.Information(1).photo)
    End Sub

    <Fact>
    Public Sub StoresNamedPhotos()
        Dim ds = Stored()
        AssertStored(ds)
        ' After row 0 is removed, the harbour row is the only one left and sits at index 0.
        ds.Information.RemoveInformationRow(ds.Information(0))
        Assert.Equal(1, ds.Information.Count)
        Assert.Equal("harbour", ds.Information(0).name)
    End Sub

    <Fact>
    Public Sub RaisesTypedChangeEvents()
        Dim ds As New TrataImagens.Database1DataSet()
        Dim seen As New List(Of (String, TrataImagens.Database1DataSet.InformationRow, DataRowAction))
        AddHandler ds.Information.InformationRowChanging, Sub(sender, e) seen.Add(("Changing", e.Row, e.Action))
        AddHandler ds.Information.InformationRowChanged, Sub(sender, e) seen.Add(("Changed", e.Row, e.Action))
        AddHandler ds.Information.InformationRowDeleting, Sub(sender, e) seen.Add(("Deleting", e.Row, e.Action))
        AddHandler ds.Information.InformationRowDeleted, Sub(sender, e) seen.Add(("Deleted", e.Row, e.Action))
        Dim first = ds.Information.AddInformationRow("sunset", New Byte() {1})
        Dim second = ds.Information.AddInformationRow("harbour", New Byte() {2})
        ' This delete must add a Deleting/Deleted pair after the Changing/Changed pairs the two
        ' adds produced.
        second.Delete()
        Assert.Equal({("Changing", first, DataRowAction.Add), ("Changed", first, DataRowAction.Add),
                      ("Changing", second, DataRowAction.Add), ("Changed", second, DataRowAction.Add),
                      ("Deleting", second, DataRowAction.Delete), ("Deleted", second, DataRowAction.Delete)}, seen)
    End Sub

    <Fact>
    Public Sub SavesLoadsAndCopiesWithThePhotosUnchanged()
        Dim ds = Stored()
        AssertStored(RoundTrip.ThroughXmlFile(ds))
        AssertStored(RoundTrip.ThroughXmlSerializer(ds))
        AssertStored(RoundTrip.ThroughBinaryFormatter(ds))
        ' Clone brings the schema without the rows, so the copy stays empty until a row is added
        ' to it.
        Dim copy = CType(ds.Clone(), TrataImagens.Database1DataSet)
        Assert.Equal(0, copy.Information.Count)
        copy.Information.AddInformationRow("pier", New Byte() {7})
        Assert.Equal("pier", copy.Information(0).name)
    End Sub

    <Fact>
    Public Sub RefusesANameOverFiftyCharacters()
        Dim ds As New TrataImagens.Database1DataSet()
        ' A name of 50 characters is accepted here and 51 throws on the next line, which puts the
        ' limit at exactly 50; passing Nothing for photo is allowed.
        ds.Information.AddInformationRow(New String("a"c, 50), Nothing)
        Assert.Throws(Of ArgumentException)(Function() ds.Information.AddInformationRow(New String("a"c, 51), Nothing))
        ' The refused row is not kept, so only the first row remains.
        Assert.Equal(1, ds.Information.Count)
    End Sub

    <Fact>
    Public Sub PhotoNeverSetIsNull()
        Dim ds As New TrataImagens.Database1DataSet()
        Dim row = ds.Information.NewInformationRow()
        row.name = "blank"
        ds.Information.AddInformationRow(row)
        Assert.True(row.IsphotoNull())
        ' The photo was never set, so it is null and the typed getter throws instead of returning
        ' an empty array.
        Assert.Throws(Of StrongTypingException)(Function() row.photo)
    End Sub

    <Fact>
    Public Sub AddsItsSchemaOnce()
        Dim schemas As New XmlSchemaSet()
        TrataImagens.Database1DataSet.GetTypedDataSetSchema(schemas)
        ' The repeated call adds nothing, so the set still holds one schema.
        TrataImagens.Database1DataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

End Class
