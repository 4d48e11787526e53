''' <summary>
''' Round-trips the Filled dataset through XmlSerializer and BinaryFormatter in each schema mode and
''' remoting format, checking each result with AssertSurveys. It also checks that exporting the
''' schema adds only one schema to a set, however often it is asked.
''' </summary>
Public Class SerializationTests

    <Fact>
    Public Sub XmlSerializerRoundTripInBothSchemaModes()
        Dim xs As New XmlSerializer(GetType(CdI_TabelleDataSet))
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = Filled()
            ds.SchemaSerializationMode = mode
            Dim sw As New StringWriter()
            xs.Serialize(sw, ds)
            AssertSurveys(xs.Deserialize(New StringReader(sw.ToString())))
        Next
    End Sub

    <Fact>
    Public Sub FormatterRoundTripInBothSchemaModesAndFormats()
        ' The switch is set before any serialization so that the dataset's binary remoting format
        ' is allowed in the "binary" pass.
        AppContext.SetSwitch("Switch.System.Data.AllowUnsafeSerializationFormatBinary", True)
        For Each way In {"default", "exclude", "binary"}
            Dim ds = Filled()
            If way = "exclude" Then ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
            If way = "binary" Then ds.RemotingFormat = SerializationFormat.Binary
            Dim bf As New BinaryFormatter()
            Dim ms As New MemoryStream()
            bf.Serialize(ms, ds)
            ms.Position = 0
            Dim back = bf.Deserialize(ms)
            ' Deserialization must rebuild the typed class, not a plain DataSet.
            Assert.IsType(Of CdI_TabelleDataSet)(back)
            AssertSurveys(back)
        Next
    End Sub

    <Fact>
    Public Sub SchemaIsExportedOnce()
        Dim xs As New XmlSchemaSet()
        Dim type = CdI_TabelleDataSet.GetTypedDataSetSchema(xs)
        CdI_TabelleDataSet.GetTypedDataSetSchema(xs)
        CdI_TabelleDataSet.Sito_PuntualeDataTable.GetTypedTableSchema(xs)
        ' Two dataset calls and one table call leave a single schema in the set, not duplicates.
        Assert.Equal(1, xs.Count)
        ' The first item of the returned type's particle is an any element bound to the dataset's
        ' namespace; CObj gives late-bound access to Items.
        Dim any As XmlSchemaAny = CObj(type.Particle).Items(0)
        Assert.Equal("http://tempuri.org/CdI_TabelleDataSet.xsd", any.Namespace)
    End Sub

End Class
