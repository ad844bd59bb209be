''' <summary>
''' Checks that F_Auszug inserts a runner block at each picked point, moved inward from the chosen
''' edge by Abstand and turned to face that edge. The maker option picks the block and layer name.
''' Each test queues pick points, presses OK and reads back the inserted blocks.
''' </summary>
Public Class F_AuszugTests
    <Fact>
    Sub OK_inserts_Blum_Tandem_runners_moved_inward_from_the_top_edge_until_the_pick_is_cancelled()
        Settings.Cad_Cam = NewFolder()
        ' The empty third point ends the pick loop, so exactly two blocks follow.
        Dim acad = NewDrawing("100,600", "400,600", "")
        Using form As New F_Auszug
            form.Show()
            form.OK.PerformClick()
        End Using
        ' Defaults: Blum Movento, top edge (Y1), Abstand 37; the block turned by 180°.
        Assert.Equal({"Tandem CNC_Tandem 100,563,0 180 1,1", "Tandem CNC_Tandem 400,563,0 180 1,1"}, Blocks(acad))
        Assert.Equal(AcColor.acYellow, LayerColor(acad, "CNC_Tandem"))
    End Sub

    <Theory>
    <InlineData("Grass", "Richtung_X1", "Dynapro CNC_Dynapro 463,200,0 90 1,1")>
    <InlineData("Grass", "Richtung_X2", "Dynapro CNC_Dynapro 37,200,0 270 1,1")>
    <InlineData("Blum", "Richtung_Y2", "Tandem CNC_Tandem 500,237,0 0 1,1")>
    Sub Each_side_moves_the_point_inward_and_turns_the_block(maker As String, side As String, block As String)
        ' X2 adds 37 to X, so a point at 0 lands on 37. X1 takes 37 from 500 to give 463, and Y2
        ' adds 37 to Y, turning 200 into 237.
        Dim acad = NewDrawing(If(side = "Richtung_X2", "0,200", "500,200"))
        Using form As New F_Auszug
            form.Show()
            Check(form, maker) : Check(form, side)
            Assert.Equal(maker = "Blum", form.MoventoBild.Visible)
            form.OK.PerformClick()
        End Using
        Assert.Equal({block}, Blocks(acad))
    End Sub

    <Fact>
    Sub An_empty_distance_puts_the_runner_on_the_picked_point()
        Dim acad = NewDrawing("100,600")
        Using form As New F_Auszug
            form.Show()
            form.Abstand.Text = ""
            form.OK.PerformClick()
        End Using
        Assert.Equal({"Tandem CNC_Tandem 100,600,0 180 1,1"}, Blocks(acad))
    End Sub
End Class
