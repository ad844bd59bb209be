''' <summary>
''' Checks Unterstrich under two cultures, Bohrrichtung from side to radians, G_Kommentar from axis
''' and angle to a position, and Layeranlegen with colour names or numbers.
''' </summary>
Public Class Z_SonstigesTests
    <Fact>
    Sub Unterstrich_puts_an_underscore_for_the_decimal_separator()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
            ' Digits and leading zeros stay as written: "013.50" gives "013_50" and ".5" gives
            ' "_5".
            Assert.Equal({"9_5", "112_25", "19", "14_5", "18_0", "_5", "013_50"},
                         {Unterstrich("9.5"), Unterstrich("112.25"), Unterstrich("19"), Unterstrich(14.5), Unterstrich("18.0"), Unterstrich(".5"), Unterstrich("013.50")})
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            ' Under de-DE the comma is the separator, both in text and when 14.5 is formatted.
            Assert.Equal({"9_5", "14_5"}, {Unterstrich("9,5"), Unterstrich(14.5)})
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Sub Bohrrichtung_turns_each_side_into_its_angle()
        ' The result is in radians, and rounding the degrees to nine places absorbs floating
        ' error.
        Assert.Equal({270.0, 90, 0, 180, 0},
                     {"X+", "X-", "Y+", "Y-", "Z+"}.Select(Function(side) Math.Round(CDbl(Bohrrichtung(side)) * 180 / Math.PI, 9)))
    End Sub

    <Fact>
    Sub G_Kommentar_places_the_comment_by_its_angle()
        ' Each angle gives an X value and then a Y value: 0 gives "20" and "_BSY/2", and 45 gives
        ' two empty strings.
        Assert.Equal({"20", "_BSY/2", "_BSX/2", "20", "_BSX-20", "_BSY/2", "_BSX/2", "_BSY-20", "", ""},
                     {0, 90, 180, 270, 45}.SelectMany(Function(angle) {CStr(G_Kommentar("XAchse", angle)), CStr(G_Kommentar("YAchse", angle))}))
        Assert.Null(G_Kommentar("ZAchse", 0))
    End Sub

    <Fact>
    Sub Layeranlegen_colours_a_new_layer_and_leaves_an_old_one()
        Dim drawing = NewDrawing()
        Layeranlegen("G", "Grün") : Layeranlegen("R", "Rot") : Layeranlegen("B", "Blau") : Layeranlegen("Y", "Gelb")
        ' Colour 6 and a number as text, as F_HTasche and F_Zargen pass them, or as a number.
        Layeranlegen("M", "6") : Layeranlegen("Z", "44") : Layeranlegen("N", 6) : Layeranlegen("C", 133)
        ' An existing layer (names compare without case) keeps its colour.
        Layeranlegen("g", "Rot")
        ' G keeps colour 3 from Grün, since the later "g" call finds the layer already there.
        Assert.Equal({3, 1, 5, 2, 6, 44, 6, 133}, {"G", "R", "B", "Y", "M", "Z", "N", "C"}.Select(Function(name) CInt(drawing.Layers.Item(name).color)))
        Assert.Equal(9, drawing.Layers.Count())
    End Sub
End Class
