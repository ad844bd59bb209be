''' <summary>
''' Checks that the OK button of F_Grafischer_Kommentar inserts a single comment block at the picked
''' point, turned by the chosen side, and stores that angle in the GK_ variable of the chosen
''' comment.
''' </summary>
Public Class F_Grafischer_KommentarTests
    <Fact>
    Sub OK_inserts_one_comment_block_at_the_picked_point_and_keeps_its_angle()
        Settings.Cad_Cam = NewFolder()
        ' Preset to 99 so that the 0.0 asserted below can only come from OK.
        GK_Unten = 99
        Dim acad = NewDrawing("600,150", "600,300")
        Using form As New F_Grafischer_Kommentar
            form.Show()
            form.OK.PerformClick()
        End Using
        ' Defaults: Unten, right edge (X1): angle 0; one pick only, the second point is left unread.
        Assert.Equal({"Unten CNC_Grafischer_Kommentar 600,150,0 0 1,1"}, Blocks(acad))
        Assert.Equal(AcColor.acYellow, LayerColor(acad, "CNC_Grafischer_Kommentar"))
        Assert.Equal(0.0, GK_Unten)
    End Sub

    <Theory>
    <InlineData("Oben", "Richtung_X2", 180)>
    <InlineData("Vorne", "Richtung_Y1", 90)>
    <InlineData("Hinten", "Richtung_Y2", 270)>
    Sub Each_comment_keeps_the_angle_of_its_side_in_its_own_variable(comment As String, side As String, degrees As Integer)
        ' All three variables start at -1, so the asserted angle must have been written by OK.
        GK_Oben = -1 : GK_Vorne = -1 : GK_Hinten = -1
        Dim acad = NewDrawing("50,60")
        Using form As New F_Grafischer_Kommentar
            form.Show()
            Check(form, comment) : Check(form, side)
            form.OK.PerformClick()
        End Using
        ' Case is ignored, so the block name only has to match the option name up to case; X2
        ' gives 180, Y1 90 and Y2 270 degrees.
        Assert.Equal({$"{comment} CNC_Grafischer_Kommentar 50,60,0 {degrees} 1,1"}, Blocks(acad), StringComparer.OrdinalIgnoreCase)
        Assert.Equal(degrees, If(comment = "Oben", GK_Oben, If(comment = "Vorne", GK_Vorne, GK_Hinten)))
    End Sub
End Class
