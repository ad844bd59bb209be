''' <summary>
''' Checks the counters that scan a program file for machining codes, and the count of view blocks
''' in the drawing.
''' </summary>
Public Class M_Lesen_SchreibenTests
    ''' <summary>
    ''' Bohrzaehler and TaschenFrZaehler start at 5 to show that the counters are reset rather than
    ''' added to, since they end at 1 and 9. Each code feeds the counter at the same position in the
    ''' assertion. A line with trailing text, a leading or trailing space, an extra digit or another
    ''' code is not counted.
    ''' </summary>
    <Fact>
    Sub Bearbeitung_Zaehler_counts_only_lines_that_are_the_code_alone()
        Dim codes = {"<102", "<103", "<105", "<109", "<112", "<119", "<123", "<139", "<181"}
        Dim program = NewFolder() & "tmp.mpr"
        ' Code i stands i times; the near misses around them count for nothing.
        IO.File.WriteAllLines(program, codes.SelectMany(Function(code, i) Enumerable.Repeat(code, i + 1)).
            Concat({"<102 \BohrVert\", " <103", "<1390", "<181 ", "<100"}))
        Bohrzaehler = 5 : TaschenFrZaehler = 5
        Bearbeitung_Zaehler(program)
        Assert.Equal({1.0, 2, 3, 4, 5, 6, 7, 8, 9}, {Bohrzaehler, BohrHoZaehler, Fraeszaehler, SaegeZaehler, Taschenzaehler,
                     PolygonzugZaehler, TaschenHoZaehler, BandAuszugZaehler, TaschenFrZaehler})
    End Sub

    ''' <summary>
    ''' An empty drawing gives 0, and five inserts with Hinten twice give 2.
    ''' </summary>
    <Fact>
    Sub Grafikzaehler_counts_the_kinds_of_view_block_drawn()
        Dim drawing = NewDrawing()
        Assert.Equal(0.0, CDbl(Grafikzaehler()))
        For Each name In {"Unten", "Hinten", "Hinten", "Horiz", "Vorne2"}
            drawing.ModelSpace.InsertBlock(New Double() {0, 0, 0}, "/cad/" & name & ".dwg", 1, 1, 1, 0)
        Next
        Assert.Equal(2.0, CDbl(Grafikzaehler()))
    End Sub
End Class
