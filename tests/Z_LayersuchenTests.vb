''' <summary>
''' Checks that LayerAbfrage and Blockabfrage return 1 for a name in use in the drawing, in any
''' case, and 0 otherwise.
''' </summary>
Public Class Z_LayersuchenTests
    <Fact>
    Sub LayerAbfrage_and_Blockabfrage_find_only_what_is_drawn()
        Dim drawing = NewDrawing()
        drawing.Layers.Add("CNC_Leer")
        drawing.Layers.Add("CNC_Lo14")
        drawing.ModelSpace.AddCircle(New Double() {0, 0, 0}, 4).Layer = "CNC_Lo14"
        drawing.ModelSpace.InsertBlock(New Double() {0, 0, 0}, "/cad/Unten.dwg", 1, 1, 1, 0)
        ' CNC_Leer exists but holds nothing, so it gives 0.
        Assert.Equal({0, 0, 1, 1}, {LayerAbfrage("CNC_Fehlt"), LayerAbfrage("CNC_Leer"), LayerAbfrage("CNC_Lo14"), LayerAbfrage("cnc_LO14")})
        Assert.Equal({0, 1, 1}, {Blockabfrage("Oben"), Blockabfrage("Unten"), Blockabfrage("unten")})
    End Sub
End Class
