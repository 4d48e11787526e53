'Reads a CdI_TabelleDataSet XML file and prints its point and line surveys.
Module Program

    ''' <summary>
    ''' Returns 1 when no path is given or the file is missing, and 0 after printing; only the first
    ''' argument is read.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("usage: dotnet run --project example -- FILE.xml")
            Return 1
        End If
        If Not File.Exists(args(0)) Then
            Console.Error.WriteLine("error: file not found: " & args(0))
            Return 1
        End If
        Dim ds As New CdI_TabelleDataSet()
        ' Reading into the typed dataset fills its predefined tables, so the typed row accessors
        ' below work on the file's rows.
        ds.ReadXml(args(0))
        For Each sp In ds.Sito_Puntuale
            ' When the site has no linked comune row, ?. yields Nothing and If prints a dash, as
            ' ExampleTests expects with "(-)".
            Console.WriteLine($"Sito puntuale {sp.ID_SPU} ({If(sp.ANA_ComuniRow?.Comune, "-")})")
            For Each ip In sp.GetIndagini_PuntualiRows()
                Console.WriteLine($"  indagine {ip.ID_INDPU}")
                For Each pp In ip.GetParametri_PuntualiRows()
                    ' IsvaloreNull is checked first because reading a null typed column throws, as
                    ' NullableFieldIsTestedAndCleared shows for another column.
                    Console.WriteLine($"    parametro {pp.ID_PARPU}: {If(pp.IsvaloreNull(), "-", pp.valore)}")
                    For Each cv In pp.GetCurveRows()
                        Console.WriteLine($"      curva {cv.varx} {cv.vary}")
                    Next
                Next
            Next
        Next
        ' Line sites are walked the same way, but there is no curve level under their parameters.
        For Each sl In ds.Sito_Lineare
            Console.WriteLine($"Sito lineare {sl.ID_SLN} ({If(sl.ANA_ComuniRow?.Comune, "-")})")
            For Each il In sl.GetIndagini_LineariRows()
                Console.WriteLine($"  indagine {il.ID_INDLN}")
                For Each pl In il.GetParametri_LineariRows()
                    Console.WriteLine($"    parametro {pl.ID_PARLN}: {If(pl.IsvaloreNull(), "-", pl.valore)}")
                Next
            Next
        Next
        Return 0
    End Function

End Module
