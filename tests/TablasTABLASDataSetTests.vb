''' <summary>
''' Exercises the typed data set with xUnit, mostly starting from the two-row set that Filled
''' builds. The tests cover typed property reads, null handling through the Is…Null and Set…Null
''' pairs, and row change and delete events. They also check that Clone and Copy return typed
''' objects, and round trips through WriteXml/ReadXml, XmlSerializer and BinaryFormatter.
''' AssertSameRows compares whole ItemArrays, so column order, null cells and full date-time values
''' must survive every trip.
''' </summary>
Public Class TablasTABLASDataSetTests

    ''' <summary>
    ''' The time of day in this value means any round trip that dropped the time part would fail the
    ''' ItemArray comparison.
    ''' </summary>
    Private Shared ReadOnly Fecha As New Date(2026, 3, 14, 9, 30, 0)

    ' Two rows, one through each AddTablasTABLASRow form; the second leaves cDescripCorta null.
    Private Shared Function Filled() As TablasTABLASDataSet
        Dim ds As New TablasTABLASDataSet()
        ds.TablasTABLAS.AddTablasTABLASRow(1, 100, "Provincias", "Prov", "N", 0, Fecha, 2, "ana")
        Dim row = ds.TablasTABLAS.NewTablasTABLASRow()
        row.knCodGen = 2
        row.knCodInd = 200
        row.cDescrip = "Monedas"
        row.cUsoInterno = "S"
        row.lUsuUpdate = 1
        row.fegr = Fecha.AddDays(1)
        row.sucgr = 3
        row.opegr = "luis"
        ds.TablasTABLAS.AddTablasTABLASRow(row)
        Return ds
    End Function

    Private Shared Sub AssertSameRows(expected As TablasTABLASDataSet, actual As TablasTABLASDataSet)
        Assert.Equal(expected.TablasTABLAS.Count, actual.TablasTABLAS.Count)
        For i = 0 To expected.TablasTABLAS.Count - 1
            ' ItemArray equality is element by element, so a null cell must come back as a null
            ' cell in the same position.
            Assert.Equal(expected.TablasTABLAS(i).ItemArray, actual.TablasTABLAS(i).ItemArray)
        Next
        ' The fixed index 1 only holds for sets built by Filled, whose second row leaves
        ' cDescripCorta null.
        Assert.True(actual.TablasTABLAS(1).IscDescripCortaNull())
    End Sub

    <Fact>
    Public Sub FillAndRead()
        Dim table = Filled().TablasTABLAS
        Assert.Equal(2, table.Count)
        Dim first = table(0)
        Assert.Equal(CByte(1), first.knCodGen)
        Assert.Equal(100, first.knCodInd)
        Assert.Equal("Provincias", first.cDescrip)
        Assert.Equal("Prov", first.cDescripCorta)
        Assert.Equal("N", first.cUsoInterno)
        Assert.Equal(CByte(0), first.lUsuUpdate)
        Assert.Equal(Fecha, first.fegr)
        Assert.Equal(CByte(2), first.sucgr)
        Assert.Equal("ana", first.opegr)
        Dim names As New List(Of String)
        For Each row As TablasTABLASDataSet.TablasTABLASRow In table
            names.Add(row.cDescrip)
        Next
        Assert.Equal({"Provincias", "Monedas"}, names)
        Assert.Equal(Fecha.AddDays(1), table(1).fegr)
    End Sub

    <Fact>
    Public Sub NullColumns()
        Dim row = Filled().TablasTABLAS(1)
        Assert.True(row.IscDescripCortaNull())
        ' The getter does not return a default for a null cell. It throws, and the message quotes
        ' both the column and the table names.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.cDescripCorta)
        Assert.Contains("'cDescripCorta'", e.Message)
        Assert.Contains("'TablasTABLAS'", e.Message)
        Assert.False(row.IsfegrNull())
        ' Any nullable column can be nulled after the fact. Afterwards its getter behaves exactly
        ' like the never-set cDescripCorta.
        row.SetfegrNull()
        Assert.True(row.IsfegrNull())
        Assert.Contains("'fegr'", Assert.Throws(Of StrongTypingException)(Function() row.fegr).Message)
    End Sub

    <Fact>
    Public Sub RowEventsAndRemoval()
        Dim ds = Filled()
        Dim table = ds.TablasTABLAS
        Dim seen As New List(Of String)
        Dim target = table(0)
        ' Each handler records the action and whether the event row is the target. The expected
        ' list then shows a single field edit raising one Changing/Changed pair, and removal
        ' raising one Deleting/Deleted pair, in that order.
        AddHandler table.TablasTABLASRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & (e.Row Is target).ToString())
        AddHandler table.TablasTABLASRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & (e.Row Is target).ToString())
        AddHandler table.TablasTABLASRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & (e.Row Is target).ToString())
        AddHandler table.TablasTABLASRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & (e.Row Is target).ToString())
        target.cDescrip = "Paises"
        table.RemoveTablasTABLASRow(target)
        Assert.Equal({"Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, seen)
        Assert.Equal(1, table.Count)
        Assert.Equal("Monedas", table(0).cDescrip)
    End Sub

    <Fact>
    Public Sub CopiesKeepTypedClasses()
        Dim ds = Filled()
        ' Clone copies structure only: the typed table property is wired up but holds zero rows.
        ' Copy, by contrast, keeps both rows.
        Dim setClone = Assert.IsType(Of TablasTABLASDataSet)(ds.Clone())
        Assert.NotNull(setClone.TablasTABLAS)
        Assert.Equal(0, setClone.TablasTABLAS.Count)
        Dim copy = Assert.IsType(Of TablasTABLASDataSet.TablasTABLASDataTable)(ds.TablasTABLAS.Copy())
        Assert.Equal(2, copy.Count)
        Assert.Equal("Monedas", copy(1).cDescrip)
        Dim tableClone = Assert.IsType(Of TablasTABLASDataSet.TablasTABLASDataTable)(ds.TablasTABLAS.Clone())
        ' The clone's typed column property must point at the very column object in its own
        ' Columns collection, not at the source table's.
        Assert.Same(tableClone.Columns("opegr"), tableClone.opegrColumn)
        ds.Tables.Remove(ds.TablasTABLAS)
        ' Once the table leaves the Tables collection, the typed property no longer finds it and
        ' returns Nothing.
        Assert.Null(ds.TablasTABLAS)
    End Sub

    <Fact>
    Public Sub XmlRoundTrip()
        Dim ds = Filled()
        Dim stream As New MemoryStream()
        ds.WriteXml(stream, XmlWriteMode.WriteSchema)
        ' The stream must be rewound, or ReadXml would start at the end and load nothing.
        stream.Position = 0
        Dim back As New TablasTABLASDataSet()
        back.ReadXml(stream)
        AssertSameRows(ds, back)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTrip(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' Both modes are run, so the set must be restored whether or not the schema travels with
        ' the data.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(TablasTABLASDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(writer.ToString())), TablasTABLASDataSet)
        AssertSameRows(ds, back)
    End Sub

    <Fact>
    Public Sub SchemaProviderAddsTheSchemaOnce()
        Dim xs As New XmlSchemaSet()
        Assert.NotNull(TablasTABLASDataSet.GetTypedDataSetSchema(xs))
        ' A second call on the same schema set must not add the schema again, so the count stays
        ' at one.
        TablasTABLASDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/TablasTABLASDataSet.xsd"))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub FormatterRoundTrip(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream is rewound before deserializing, as in the XML test above.
        stream.Position = 0
        Dim back = Assert.IsType(Of TablasTABLASDataSet)(formatter.Deserialize(stream))
        AssertSameRows(ds, back)
    End Sub
End Class
