''' <summary>
''' Checks the typed dataset's schema rules and its typed navigation: table, relation and key
''' counts; unique and not-null rules; walks from parent rows to child rows and back; null handling
''' of a nullable column; and typed row events. It also checks that Copy, Clone and an XML round
''' trip keep typed values and relations. Most tests start from Filled and end with AssertSurveys,
''' so a change to the sample data must be matched in both.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub SchemaHasTablesKeysAndRelations()
        Dim ds As New CdI_TabelleDataSet()
        Assert.Equal(17, ds.Tables.Count)
        Assert.Equal(11, ds.Relations.Count)
        For Each t As DataTable In ds.Tables
            ' Each table must be reachable through a dataset property with exactly the table's
            ' name, and that property must return the same table object.
            Assert.Same(t, CallByName(ds, t.TableName, CallType.Get))
        Next
        ds.ANA_Comuni.Rows.Add("058091")
        ' The first column of ANA_Comuni is unique, so a second row with the same code throws.
        Assert.Throws(Of ConstraintException)(Sub() ds.ANA_Comuni.Rows.Add("058091"))
        ds.ANA_Parametri.Rows.Add("G", "C", "T", "P")
        ' This row differs from the previous one only in its fourth value and is accepted, so none
        ' of the first three values is unique on its own.
        ds.ANA_Parametri.Rows.Add("G", "C", "T", "Q")
        Assert.Throws(Of ConstraintException)(Sub() ds.ANA_Parametri.Rows.Add("G", "C", "T", "P"))
        ' An empty curve row is rejected because at least one curve column does not allow null.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Curve.Rows.Add(ds.Curve.NewRow()))
        Dim pp As CdI_TabelleDataSet.Parametri_PuntualiRow = ds.Parametri_Puntuali.Rows.Add(Nothing, 7)
        ' The shared value 7 links this curve to the parameter row added just above, so
        ' GetCurveRows finds exactly one child.
        ds.Curve.Rows.Add(1, 7)
        Assert.Single(pp.GetCurveRows())
        ' The relation is removed first, because a table that is still in a relation cannot be
        ' removed. Afterwards the typed Curve property is Nothing, and GetCurveRows gives an empty
        ' result instead of throwing.
        ds.Relations.Remove("Parametri_PuntualiCurve")
        ds.Tables.Remove("Curve")
        Assert.Null(ds.Curve)
        Assert.Empty(pp.GetCurveRows())
    End Sub

    <Fact>
    Public Sub PointSurveyWalksDownAndUp()
        Dim ds = Filled()
        Dim sp = ds.ANA_Comuni.Single().GetSito_PuntualeRows().Single()
        Assert.Equal("SP1", sp.ID_SPU)
        Dim ind = sp.GetIndagini_PuntualiRows()
        ' Child rows come back in the order they were added. IP1 has no parameters because Filled
        ' attaches the only one to key 2.
        Assert.Equal({"IP1", "IP2"}, ind.Select(Function(r) r.ID_INDPU))
        Assert.Empty(ind(0).GetParametri_PuntualiRows())
        Dim par = ind(1).GetParametri_PuntualiRows().Single()
        Assert.Equal("12", par.valore)
        Dim cur = par.GetCurveRows()
        Assert.Equal({0.5F, 1.0F}, cur.Select(Function(r) r.varx))
        Assert.Same(sp, cur(1).Parametri_PuntualiRow.Indagini_PuntualiRow.Sito_PuntualeRow)
        Assert.Equal("Roma", sp.ANA_ComuniRow.Comune)
    End Sub

    <Fact>
    Public Sub LineSurveyWalksDownAndUp()
        Dim ds = Filled()
        Dim sl = ds.ANA_Comuni.Single().GetSito_LineareRows().Single()
        Dim il = sl.GetIndagini_LineariRows().Single()
        Assert.Equal("IL4", il.ID_INDLN)
        Dim pars = il.GetParametri_LineariRows()
        Assert.Equal({"PL1", "PL2"}, pars.Select(Function(r) r.ID_PARLN))
        Assert.Same(sl, pars(1).Indagini_LineariRow.Sito_LineareRow)
        Assert.Equal("Roma", sl.ANA_ComuniRow.Comune)
    End Sub

    <Fact>
    Public Sub CatalogueReachesItsDescriptions()
        Dim ds = Filled()
        Dim ap = ds.ANA_Parametri.Single()
        Assert.Equal({"G", "C", "T", "P"}, {ap.DES_genero_indagineRow.id_gen, ap.DES_classe_indagineRow.id_cla,
                                            ap.DES_tipo_indagineRow.id_tip, ap.DES_ParametriRow.id_par})
        For Each kids In {ds.DES_genero_indagine.Single().GetANA_ParametriRows(), ds.DES_classe_indagine.Single().GetANA_ParametriRows(),
                          ds.DES_tipo_indagine.Single().GetANA_ParametriRows(), ds.DES_Parametri.Single().GetANA_ParametriRows()}
            Assert.Same(ap, kids.Single())
        Next
    End Sub

    <Fact>
    Public Sub NullableFieldIsTestedAndCleared()
        Dim r As CdI_TabelleDataSet.CurveRow = New CdI_TabelleDataSet().Curve.NewRow()
        Assert.True(r.IsvaryNull())
        ' Reading a null typed value throws; Console.Write is there only to force the read inside
        ' the lambda.
        Assert.Throws(Of StrongTypingException)(Sub() Console.Write(r.vary))
        r.vary = 2.5
        Assert.False(r.IsvaryNull())
        r.SetvaryNull()
        Assert.True(r.IsvaryNull())
    End Sub

    <Fact>
    Public Sub SitoPuntualeRowEventsAreTyped()
        Dim t = New CdI_TabelleDataSet().Sito_Puntuale
        Dim r = t.NewSito_PuntualeRow()
        r.pkey_spu = 5
        Dim log As New List(Of String)
        AddHandler t.Sito_PuntualeRowChanging, Sub(s, e) log.Add($"Changing {e.Action} {e.Row Is r}")
        AddHandler t.Sito_PuntualeRowChanged, Sub(s, e) log.Add($"Changed {e.Action} {e.Row Is r}")
        AddHandler t.Sito_PuntualeRowDeleting, Sub(s, e) log.Add($"Deleting {e.Action} {e.Row Is r}")
        AddHandler t.Sito_PuntualeRowDeleted, Sub(s, e) log.Add($"Deleted {e.Action} {e.Row Is r}")
        t.Rows.Add(r)
        t.RemoveSito_PuntualeRow(r)
        ' Add raises Changing then Changed, and RemoveSito_PuntualeRow raises Deleting then
        ' Deleted. Each event passes the same row object and the matching action.
        Assert.Equal({"Changing Add True", "Changed Add True", "Deleting Delete True", "Deleted Delete True"}, log)
    End Sub

    <Fact>
    Public Sub CopyAndCloneAreTyped()
        Dim ds = Filled()
        AssertSurveys(ds.Copy())
        Dim cl As CdI_TabelleDataSet = ds.Clone()
        ' Clone copies the schema and its relations but no rows.
        Assert.Empty(cl.Curve)
        Assert.Equal(11, cl.Relations.Count)
        ' The curve is added before its parameter row and is still found afterwards, since
        ' GetCurveRows looks up children through the relation at the time it is called.
        cl.Curve.Rows.Add(1, 7)
        cl.Parametri_Puntuali.Rows.Add(Nothing, 7)
        Assert.Single(cl.Parametri_Puntuali.Single().GetCurveRows())
    End Sub

    <Fact>
    Public Sub XmlFileRoundTrip()
        Dim ms As New MemoryStream()
        Filled().WriteXml(ms, XmlWriteMode.WriteSchema)
        ' The stream is rewound so that ReadXml starts at the beginning; WriteSchema has placed
        ' the schema ahead of the data.
        ms.Position = 0
        Dim back As New CdI_TabelleDataSet()
        back.ReadXml(ms)
        AssertSurveys(back)
    End Sub

End Class
