'Builds the dataset that the tests read: one comune, a point survey, a line survey and a catalogue entry.
Public Module Survey

    ''' <summary>
    ''' Parents are added before their children. Children are linked either through the typed parent
    ''' property or by copying the parent's key value, so both ways are exercised: PP7 reaches IP2
    ''' through key 2, and IL4 reaches SL3 through key 3.
    ''' </summary>
    Public Function Filled() As CdI_TabelleDataSet
        Dim ds As New CdI_TabelleDataSet()
        Dim com As CdI_TabelleDataSet.ANA_ComuniRow = ds.ANA_Comuni.NewRow()
        com.CodISTAT = "058091" : com.Comune = "Roma"
        ds.ANA_Comuni.Rows.Add(com)
        Dim sp = ds.Sito_Puntuale.NewSito_PuntualeRow()
        ' The point site refers to its comune by code, while the line site below uses the typed
        ' ANA_ComuniRow setter.
        sp.pkey_spu = 1 : sp.ID_SPU = "SP1" : sp.ubicazione_com = com.CodISTAT
        ds.Sito_Puntuale.Rows.Add(sp)
        For i = 1 To 2
            Dim ip As CdI_TabelleDataSet.Indagini_PuntualiRow = ds.Indagini_Puntuali.NewRow()
            ip.pkey_indpu = i : ip.ID_INDPU = "IP" & i : ip.Sito_PuntualeRow = sp
            ip.prof_top = 1.5F : ip.data_ind = #5/17/2020#
            ds.Indagini_Puntuali.Rows.Add(ip)
        Next
        Dim pp As CdI_TabelleDataSet.Parametri_PuntualiRow = ds.Parametri_Puntuali.NewRow()
        pp.pkey_parpu = 7 : pp.pkey_indpu = 2 : pp.ID_PARPU = "PP7" : pp.valore = "12"
        ds.Parametri_Puntuali.Rows.Add(pp)
        For i = 1 To 2
            Dim cv As CdI_TabelleDataSet.CurveRow = ds.Curve.NewRow()
            ' This gives varx values of 0.5 and 1.0 and vary values of 2.25 and 4.5; AssertSurveys
            ' checks the second pair.
            cv.pkey_curve = i : cv.Parametri_PuntualiRow = pp : cv.varx = i * 0.5F : cv.vary = i * 2.25
            ds.Curve.Rows.Add(cv)
        Next
        Dim sl As CdI_TabelleDataSet.Sito_LineareRow = ds.Sito_Lineare.NewRow()
        sl.pkey_sln = 3 : sl.ID_SLN = "SL3" : sl.ANA_ComuniRow = com
        ds.Sito_Lineare.Rows.Add(sl)
        Dim il As CdI_TabelleDataSet.Indagini_LineariRow = ds.Indagini_Lineari.NewRow()
        il.pkey_indln = 4 : il.pkey_sln = 3 : il.ID_INDLN = "IL4"
        ds.Indagini_Lineari.Rows.Add(il)
        For i = 1 To 2
            Dim pl As CdI_TabelleDataSet.Parametri_LineariRow = ds.Parametri_Lineari.NewRow()
            pl.pkey_parln = i : pl.Indagini_LineariRow = il : pl.ID_PARLN = "PL" & i
            ds.Parametri_Lineari.Rows.Add(pl)
        Next
        ' Each description table gets one row whose value matches one of the four id columns of
        ' the ANA_Parametri row below.
        ds.DES_genero_indagine.Rows.Add("G")
        ds.DES_classe_indagine.Rows.Add("C")
        ds.DES_tipo_indagine.Rows.Add("T")
        ds.DES_Parametri.Rows.Add("P")
        Dim ap As CdI_TabelleDataSet.ANA_ParametriRow = ds.ANA_Parametri.NewRow()
        ap.id_gen = "G" : ap.id_cla = "C" : ap.id_tip = "T" : ap.id_par = "P" : ap.opz_curve = True
        ds.ANA_Parametri.Rows.Add(ap)
        Return ds
    End Function

    'What a copy or a round trip must give back: the typed values and both walks up.
    Public Sub AssertSurveys(ds As CdI_TabelleDataSet)
        ' Last is the second curve because rows keep their insertion order; its parent rows lead
        ' up to IP2 and the Roma comune.
        Dim cv = ds.Curve.Last()
        Assert.Equal(1.0F, cv.varx)
        Assert.Equal(4.5, cv.vary)
        Dim ip = cv.Parametri_PuntualiRow.Indagini_PuntualiRow
        Assert.Equal(1.5F, ip.prof_top)
        Assert.Equal(#5/17/2020#, ip.data_ind)
        Assert.Equal("Roma", ip.Sito_PuntualeRow.ANA_ComuniRow.Comune)
        ' The first line parameter, PL1, must still reach SL3 through two parent accessors.
        Assert.Equal("SL3", ds.Parametri_Lineari.First().Indagini_LineariRow.Sito_LineareRow.ID_SLN)
        Assert.True(ds.ANA_Parametri.Single().opz_curve)
    End Sub

End Module
