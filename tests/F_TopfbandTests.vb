''' <summary>
''' Checks that the hinge form inserts the maker's block for every picked point until picking is
''' cancelled. Each point is shifted inward from the chosen edge by Abstand and the block is turned
''' to face that edge, on a layer named after the maker.
''' </summary>
Public Class F_TopfbandTests
    ''' <summary>
    ''' The top edge pulls each point down to 600 - 22.5 = 577.5, while X stays at the picked 100
    ''' and 400.
    ''' </summary>
    <Fact>
    Sub OK_inserts_Blum_hinges_moved_inward_from_the_top_edge_until_the_pick_is_cancelled()
        Settings.Cad_Cam = NewFolder()
        Dim acad = NewDrawing("100,600", "400,600", "")
        ' The point of 22.5 is the decimal mark also under German settings.
        German(
            Sub()
                Using form As New F_Topfband
                    form.Show()
                    form.OK.PerformClick()
                End Using
            End Sub)
        ' Defaults: Blum, top edge (Y1), Abstand 22.5; the block turned by 180°.
        Assert.Equal({"Inserta CNC_Blum 100,577.5,0 180 1,1", "Inserta CNC_Blum 400,577.5,0 180 1,1"}, Blocks(acad))
        Assert.Equal(AcColor.acYellow, LayerColor(acad, "CNC_Blum"))
    End Sub

    ''' <summary>
    ''' Each side moves the point 22.5 toward the panel. X1 gives 500 - 22.5 = 477.5 at 90°, X2
    ''' gives 0 + 22.5 = 22.5 at 270°, and Y2 gives 200 + 22.5 = 222.5 at 0°. Grass uses its own
    ''' block and layer.
    ''' </summary>
    <Theory>
    <InlineData("Grass", "Richtung_X1", "Grass CNC_Grass 477.5,200,0 90 1,1")>
    <InlineData("Grass", "Richtung_X2", "Grass CNC_Grass 22.5,200,0 270 1,1")>
    <InlineData("Blum", "Richtung_Y2", "Inserta CNC_Blum 500,222.5,0 0 1,1")>
    Sub Each_side_moves_the_point_inward_and_turns_the_block(maker As String, side As String, block As String)
        Dim acad = NewDrawing(If(side = "Richtung_X2", "0,200", "500,200"))
        Using form As New F_Topfband
            form.Show()
            Check(form, maker) : Check(form, side)
            form.OK.PerformClick()
        End Using
        Assert.Equal({block}, Blocks(acad))
    End Sub

    ''' <summary>
    ''' An empty Abstand counts as 0, so the hinge sits unmoved at 100,600 but is still turned by
    ''' 180°.
    ''' </summary>
    <Fact>
    Sub An_empty_distance_puts_the_hinge_on_the_picked_point()
        Dim acad = NewDrawing("100,600")
        Using form As New F_Topfband
            form.Show()
            form.Abstand.Text = ""
            form.OK.PerformClick()
        End Using
        Assert.Equal({"Inserta CNC_Blum 100,600,0 180 1,1"}, Blocks(acad))
    End Sub
End Class
