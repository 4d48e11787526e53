''' <summary>
''' Runs the example program's Main by reflection on a file written from Filled, with the point
''' site's comune cleared, and checks the printed lines.
''' </summary>
Public Class ExampleTests

    <Fact>
    Public Sub ExamplePrintsSurveysAndADashForASiteWithNoComune()
        Dim ds = Filled()
        ds.Sito_Puntuale.Single().Setubicazione_comNull()
        Dim xml = Path.GetTempFileName()
        ds.WriteXml(xml)
        Dim old = Console.Out, out As New StringWriter()
        Console.SetOut(out)
        Try
            Dim main = Reflection.Assembly.Load("Example").GetType("Example.Program").GetMethod("Main")
            ' Main takes a string array, so that array is wrapped as the single argument of
            ' Invoke; Finally restores Console.Out even if Main fails.
            Assert.Equal(0, main.Invoke(Nothing, {New String() {xml}}))
        Finally
            Console.SetOut(old)
            File.Delete(xml)
        End Try
        Dim lines = out.ToString().Split(Environment.NewLine)
        ' IP1 prints no parameter line because Filled gives it none, and only the first curve of
        ' PP7 fits within five lines.
        Assert.Equal({"Sito puntuale SP1 (-)", "  indagine IP1", "  indagine IP2", "    parametro PP7: 12", "      curva 0.5 2.25"}, lines.Take(5))
        Assert.Contains("Sito lineare SL3 (Roma)", lines)
    End Sub

End Class
