''' <summary>
''' Checks that the cabinet-connector form inserts the Schrankverbinder block at each picked point
''' on a red layer named from its fields, and that the chosen side sets the block's rotation.
''' </summary>
Public Class F_SchrankverbinderTests
    ''' <summary>
    ''' Tiefe 12.5 is written as 12_5 in the layer name, with the point replaced by an underscore.
    ''' </summary>
    <Fact>
    Sub OK_inserts_connectors_at_the_picked_points_on_a_layer_named_from_the_fields()
        Settings.Cad_Cam = NewFolder()
        Dim acad = NewDrawing("600,100", "600,500", "")
        Using form As New F_Schrankverbinder
            form.Show()
            form.Tiefe.Text = "12.5"
            form.OK.PerformClick()
        End Using
        ' Right edge (X1) turns the block by 180°; Abstand 34, Durchmesser 15 and Z 9.5 only name the layer.
        Dim layer = "CNC_Schrankverbinder12_5Ab34Du15Za9_5"
        Assert.Equal({$"Schrankverbinder {layer} 600,100,0 180 1,1", $"Schrankverbinder {layer} 600,500,0 180 1,1"}, Blocks(acad))
        Assert.Equal(AcColor.acRed, LayerColor(acad, layer))
    End Sub

    ''' <summary>
    ''' Where the right edge gives 180°, X2 gives 0, Y1 gives 270 and Y2 gives 90. The untouched
    ''' Tiefe puts 15 in the name.
    ''' </summary>
    <Theory>
    <InlineData("Richtung_X2", 0)>
    <InlineData("Richtung_Y1", 270)>
    <InlineData("Richtung_Y2", 90)>
    Sub Each_side_turns_the_block(side As String, degrees As Integer)
        Dim acad = NewDrawing("50,60")
        Using form As New F_Schrankverbinder
            form.Show()
            Check(form, side)
            form.OK.PerformClick()
        End Using
        Assert.Equal({$"Schrankverbinder CNC_Schrankverbinder15Ab34Du15Za9_5 50,60,0 {degrees} 1,1"}, Blocks(acad))
    End Sub
End Class
