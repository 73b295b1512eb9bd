''' <summary>
''' Builds a typed data set with two rows, one from the all-values AddTablasTABLASRow overload and
''' one filled field by field. It writes the set to the XML file named by the first argument, then
''' reads that file into a new set and prints each row.
''' </summary>
Module Program
    ' Usage: dotnet run --project example -- tablas.xml
    Sub Main(args As String())
        Dim ds As New TablasTABLASDataSet()
        ds.TablasTABLAS.AddTablasTABLASRow(1, 100, "Provincias", "Prov", "N", 0, New Date(2026, 3, 14), 2, "ana")
        Dim row = ds.TablasTABLAS.NewTablasTABLASRow()
        row.knCodGen = 2
        row.knCodInd = 200
        row.cDescrip = "Monedas"
        row.cUsoInterno = "S"
        row.lUsuUpdate = 1
        row.fegr = New Date(2026, 3, 15)
        row.sucgr = 3
        row.opegr = "luis"
        ds.TablasTABLAS.AddTablasTABLASRow(row) ' cDescripCorta stays null
        ' WriteSchema puts the schema inline ahead of the rows. The file holds everything ReadXml
        ' needs below. Running without an argument fails here on args(0).
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)

        Dim back As New TablasTABLASDataSet()
        back.ReadXml(args(0))
        For Each r As TablasTABLASDataSet.TablasTABLASRow In back.TablasTABLAS
            ' Reading cDescripCorta on a row where it is null throws, so the second row must go
            ' through the null check first.
            Dim corta = If(r.IscDescripCortaNull(), "(null)", r.cDescripCorta)
            Console.WriteLine($"{r.knCodGen}/{r.knCodInd} {r.cDescrip} [{corta}] {r.cUsoInterno} {r.lUsuUpdate} {r.fegr:yyyy-MM-dd} {r.sucgr} {r.opegr}")
        Next
    End Sub
End Module
