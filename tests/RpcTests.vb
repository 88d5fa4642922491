''' <summary>
''' Checks the typed RPC data set. The tests cover adding rows through both AddWLRow overloads,
''' removing rows, and the typed change events. They also cover copies made through an XML file,
''' XmlSerializer, BinaryFormatter and Clone, the null rules on its columns, and schema
''' registration. Recorded builds the shared two-row fixture and AssertRecorded checks it, so every
''' round trip is compared against the same values.
''' </summary>
Public Class RpcTests

    Private Shared Function Recorded() As RPC.Database1DataSet
        Dim ds As New RPC.Database1DataSet()
        ds.WL.AddWLRow(#12/1/2026#, 3, 1)
        ' The second row goes through NewWLRow and then AddWLRow(row), so both ways of adding a
        ' row are exercised.
        Dim row = ds.WL.NewWLRow()
        row._Date = #12/2/2026#
        row.Won = 0
        row.Lost = 2
        ds.WL.AddWLRow(row)
        Return ds
    End Function

    Private Shared Sub AssertRecorded(ds As RPC.Database1DataSet)
        Assert.Equal(2, ds.WL.Count)
        Assert.Equal({#12/1/2026#, 3, 1}, {ds.WL(0)._Date, ds.WL(0).Won, ds.WL(0).Lost})
        Assert.Equal({#12/2/2026#, 0, 2}, {ds.WL(1)._Date, ds.WL(1).Won, ds.WL(1).Lost})
    End Sub

    <Fact>
    Public Sub RecordsAndReadsResults()
        Dim ds = Recorded()
        AssertRecorded(ds)
        ' Removing row 0 shifts the second row down to index 0, which the next two checks confirm.
        ds.WL.RemoveWLRow(ds.WL(0))
        Assert.Equal(1, ds.WL.Count)
        Assert.Equal(#12/2/2026#, ds.WL(0)._Date)
    End Sub

    <Fact>
    Public Sub RaisesTypedChangeEvents()
        Dim ds As New RPC.Database1DataSet()
        Dim seen As New List(Of (String, RPC.Database1DataSet.WLRow, DataRowAction))
        AddHandler ds.WL.WLRowChanging, Sub(sender, e) seen.Add(("Changing", e.Row, e.Action))
        AddHandler ds.WL.WLRowChanged, Sub(sender, e) seen.Add(("Changed", e.Row, e.Action))
        AddHandler ds.WL.WLRowDeleting, Sub(sender, e) seen.Add(("Deleting", e.Row, e.Action))
        AddHandler ds.WL.WLRowDeleted, Sub(sender, e) seen.Add(("Deleted", e.Row, e.Action))
        Dim first = ds.WL.AddWLRow(#12/1/2026#, 3, 1)
        Dim second = ds.WL.AddWLRow(#12/2/2026#, 0, 2)
        ' The expected list fixes the order: one Changing/Changed pair for each add, then a
        ' Deleting/Deleted pair for this delete.
        second.Delete()
        Assert.Equal({("Changing", first, DataRowAction.Add), ("Changed", first, DataRowAction.Add),
                      ("Changing", second, DataRowAction.Add), ("Changed", second, DataRowAction.Add),
                      ("Deleting", second, DataRowAction.Delete), ("Deleted", second, DataRowAction.Delete)}, seen)
    End Sub

    <Fact>
    Public Sub SavesLoadsAndCopies()
        Dim ds = Recorded()
        AssertRecorded(RoundTrip.ThroughXmlFile(ds))
        AssertRecorded(RoundTrip.ThroughXmlSerializer(ds))
        AssertRecorded(RoundTrip.ThroughBinaryFormatter(ds))
        ' Clone copies tables and columns but no rows, so the copy starts empty and still accepts
        ' typed rows.
        Dim copy = CType(ds.Clone(), RPC.Database1DataSet)
        Assert.Equal(0, copy.WL.Count)
        copy.WL.AddWLRow(#12/3/2026#, 1, 4)
        Assert.Equal(4, copy.WL(0).Lost)
    End Sub

    <Fact>
    Public Sub RefusesARowWithNoDate()
        Dim ds As New RPC.Database1DataSet()
        Dim row = ds.WL.NewWLRow()
        row.Won = 1
        ' The row has no _Date value, so the add must throw and leave the table empty, as the next
        ' line checks.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.WL.AddWLRow(row))
        Assert.Equal(0, ds.WL.Count)
    End Sub

    <Fact>
    Public Sub WonAndLostNeverSetAreNull()
        Dim ds As New RPC.Database1DataSet()
        Dim row = ds.WL.NewWLRow()
        row._Date = #12/1/2026#
        ds.WL.AddWLRow(row)
        Assert.True(row.IsWonNull())
        Assert.True(row.IsLostNull())
        ' Reading an unset column through the typed property throws instead of returning a
        ' default, so callers test IsWonNull or IsLostNull first.
        Assert.Throws(Of StrongTypingException)(Function() row.Won)
        Assert.Throws(Of StrongTypingException)(Function() row.Lost)
        row.Won = 2
        row.Lost = 3
        Assert.False(row.IsWonNull() OrElse row.IsLostNull())
        row.SetWonNull()
        row.SetLostNull()
        Assert.True(row.IsWonNull() AndAlso row.IsLostNull())
    End Sub

    <Fact>
    Public Sub AddsItsSchemaOnce()
        Dim schemas As New XmlSchemaSet()
        RPC.Database1DataSet.GetTypedDataSetSchema(schemas)
        ' The second call finds the schema already in the set, so the count stays at one.
        RPC.Database1DataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

End Class
