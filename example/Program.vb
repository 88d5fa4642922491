''' <summary>
''' Fills two typed data sets in memory, totals one table with LINQ, and saves both to XML files in
''' the temp folder with their schema. It then loads each file into a new, empty instance and prints
''' what came back.
''' </summary>
Module Program

    Sub Main()
        Dim results As New RPC.Database1DataSet()
        results.WL.AddWLRow(#12/1/2026#, 3, 1)
        results.WL.AddWLRow(#12/2/2026#, 0, 2)
        results.WL.AddWLRow(#12/3/2026#, 4, 0)
        ' With the three rows above, won sums to 3+0+4 = 7 and lost sums to 1+2+0 = 3.
        Console.WriteLine("Won in all: {0}, lost in all: {1}", results.WL.Sum(Function(r) r.Won), results.WL.Sum(Function(r) r.Lost))

        Dim photos As New TrataImagens.Database1DataSet()
        photos.Information.AddInformationRow("sunset", New Byte() {1, 2, 3, 4})
        photos.Information.AddInformationRow("harbour", New Byte() {5, 6})

        Dim resultsFile = Path.Combine(Path.GetTempPath(), "results.xml")
        Dim photosFile = Path.Combine(Path.GetTempPath(), "photos.xml")
        ' WriteSchema writes the table layout into the file next to the rows, so the file
        ' describes itself when it is read back.
        results.WriteXml(resultsFile, XmlWriteMode.WriteSchema)
        photos.WriteXml(photosFile, XmlWriteMode.WriteSchema)

        Dim resultsBack As New RPC.Database1DataSet()
        resultsBack.ReadXml(resultsFile)
        Console.WriteLine("Read back from {0}:", resultsFile)
        For Each row In resultsBack.WL
            Console.WriteLine("  {0:yyyy-MM-dd}: won {1}, lost {2}", row._Date, row.Won, row.Lost)
        Next

        Dim photosBack As New TrataImagens.Database1DataSet()
        photosBack.ReadXml(photosFile)
        Console.WriteLine("Read back from {0}:", photosFile)
        For Each row In photosBack.Information
            Console.WriteLine("  {0}: {1} bytes", row.name, row.photo.Length)
        Next
    End Sub

End Module
