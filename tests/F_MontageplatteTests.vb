''' <summary>
''' Checks the OK button of F_Montageplatte, which inserts the chosen plate block on its own layer
''' at each picked point until the pick is cancelled. Each block is moved inward from the chosen
''' edge by Abstand and turned according to the side. Choosing a plate resets Abstand, so the
''' inserted position shows which distance was used.
''' </summary>
Public Class F_MontageplatteTests
    <Fact>
    Sub OK_inserts_cross_plates_moved_inward_from_the_top_edge_until_the_pick_is_cancelled()
        Settings.Cad_Cam = NewFolder()
        ' Two points, then the empty input that ends the loop; each block sits 38 below its point:
        ' 500 - 38 = 462 and 100 - 38 = 62.
        Dim acad = NewDrawing("300,500", "300,100", "")
        Using form As New F_Montageplatte
            form.Show()
            form.OK.PerformClick()
        End Using
        ' Defaults: Kreuzmontageplatte, top edge (Y1), Abstand 38; the block turned by 180°.
        Assert.Equal({"Kreuzmontageplatte CNC_Kreuzmontageplatte 300,462,0 180 1,1",
                      "Kreuzmontageplatte CNC_Kreuzmontageplatte 300,62,0 180 1,1"}, Blocks(acad))
        Assert.Equal(AcColor.acYellow, LayerColor(acad, "CNC_Kreuzmontageplatte"))
    End Sub

    ''' <summary>Choosing a plate sets its own edge distance, which OK then uses.</summary>
    <Theory>
    <InlineData("Montageplatte_gerade_10", "Richtung_X1", "Montageplatte_G_10 CNC_Montageplatte_G10 480,200,0 90 1,1")>
    <InlineData("Montageplatte_gerade_5", "Richtung_X2", "Montageplatte_G_5 CNC_Montageplatte_G5 22,200,0 270 1,1")>
    <InlineData("Montageplatte_gerade_3", "Richtung_Y2", "Montageplatte_G_3 CNC_Montageplatte_G3 500,222,0 0 1,1")>
    Sub Each_plate_has_its_distance_and_each_side_its_direction(plate As String, side As String, block As String)
        ' Only X2 needs a point on the left edge; the other sides move inward from 500,200.
        Dim acad = NewDrawing(If(side = "Richtung_X2", "0,200", "500,200"))
        Using form As New F_Montageplatte
            form.Show()
            Check(form, plate) : Check(form, side)
            form.OK.PerformClick()
        End Using
        ' The offsets show the distance each plate sets: 500 - 480 = 20 for gerade 10, and 22 for
        ' both gerade 5 and gerade 3; X1 moves left, X2 right and Y2 up.
        Assert.Equal({block}, Blocks(acad))
    End Sub

    <Fact>
    Sub An_empty_distance_is_0_and_a_point_is_the_decimal_mark_under_German_settings()
        ' Each OK reads one point and then an empty input, so the two OK runs use up all four
        ' inputs.
        Dim acad = NewDrawing("300,500", "", "300,500", "")
        German(
            Sub()
                Using form As New F_Montageplatte
                    form.Show()
                    form.Abstand.Text = ""
                    form.OK.PerformClick()
                    form.Show()
                    ' OK hides the form, so it is shown again; 37.5 with a point gives 500 - 37.5
                    ' = 462.5, after the empty distance put the first block on the point itself.
                    form.Abstand.Text = "37.5"
                    form.OK.PerformClick()
                End Using
            End Sub)
        Assert.Equal({"Kreuzmontageplatte CNC_Kreuzmontageplatte 300,500,0 180 1,1",
                      "Kreuzmontageplatte CNC_Kreuzmontageplatte 300,462.5,0 180 1,1"}, Blocks(acad))
    End Sub
End Class
