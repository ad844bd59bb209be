''' <summary>
''' Checks the workpiece form. It either draws a closed rectangular outline on a green layer whose
''' name codes thickness, allowance and raw-part values, or moves picked objects onto that layer
''' with Ändern. The size comes from the fields when Länge is filled and from two picked corners
''' otherwise. With PLBox checked, the layer is made current and the drawing is left to the plbox
''' command. Decimal points hold under German settings, and Ändern accepts empty sizes.
''' </summary>
Public Class F_WerkstueckTests
    ''' <summary>
    ''' The outline starts at the picked 10,20 and spans 600 by 400, with the AufmassX of 2.5 not
    ''' added, and it closes by repeating the first vertex. RX0RY0RZ3 appears because RohteilZ is
    ''' set.
    ''' </summary>
    <Fact>
    Sub OK_draws_the_outline_on_the_coded_layer_with_the_Rohteil_part()
        Dim doc = NewDrawing("10,20")
        Using form As New F_Werkstueck
            form.Show()
            form.Laenge.Text = "600" : form.Breite.Text = "400" : form.Dicke.Text = "19"
            form.AufmassX.Text = "2.5" : form.RohteilZ.Text = "3"
            form.OK.PerformClick()
        End Using

        Dim outline = Drawn(Of AcadPolyline)("CNC_S_19AX2_5AY0FX0FY0RX0RY0RZ3").Single()
        Assert.Equal({10, 20, 0, 610, 20, 0, 610, 420, 0, 10, 420, 0, 10, 20, 0}, outline.Coordinates.Select(Function(v) Math.Round(v, 6)))
        Assert.Equal(AcColor.acGreen, doc.Layers.Item(outline.Layer).color)
    End Sub

    ''' <summary>
    ''' The selection is fed through the console as the two handles, so only those circles move.
    ''' RohteilX 2.5 gives RX2_5, with RY0 and RZ0 alongside.
    ''' </summary>
    <Fact>
    Sub Aendern_moves_the_picked_objects_onto_the_coded_layer()
        Dim doc = NewDrawing()
        Dim picked = {doc.ModelSpace.AddCircle({0.0, 0, 0}, 5), doc.ModelSpace.AddCircle({50.0, 0, 0}, 5)}
        Dim other = doc.ModelSpace.AddCircle({90.0, 0, 0}, 5)
        Console.SetIn(New IO.StringReader(picked(0).Handle & " " & picked(1).Handle & vbLf))
        Using form As New F_Werkstueck
            form.Show()
            form.Dicke.Text = "16" : form.RohteilX.Text = "2.5"
            form.Ändern.PerformClick()
        End Using

        Assert.Equal(picked, Drawn(Of AcadCircle)("CNC_S_16AX0AY0FX0FY0RX2_5RY0RZ0"))
        Assert.Equal("0", other.Layer)
    End Sub

    ''' <summary>
    ''' With every raw-part value at 0, the name stops after FY0, and the two scripted corners give
    ''' the outline.
    ''' </summary>
    <Fact>
    Sub Without_a_length_the_corners_are_picked_and_Werkstueck_automatisch_leaves_the_drawing_to_plbox()
        NewDrawing("10,20", "610,420")
        Using form As New F_Werkstueck
            form.Show()
            form.Breite.Text = "400"
            form.OK.PerformClick()
        End Using
        Dim outline = Drawn(Of AcadPolyline)("CNC_S_19AX0AY0FX0FY0").Single()
        Assert.Equal({10, 20, 0, 610, 20, 0, 610, 420, 0, 10, 420, 0, 10, 20, 0}, outline.Coordinates.Select(Function(v) Math.Round(v, 6)))

        Dim doc = NewDrawing()
        Dim echo As String
        Using form As New F_Werkstueck
            form.Show()
            ' PLBox leaves only the layer step: the layer becomes current, plbox is sent, and
            ' model space stays empty.
            form.PLBox.Checked = True
            echo = CommandEcho(AddressOf form.OK.PerformClick)
        End Using
        Assert.Equal("CNC_S_19AX0AY0FX0FY0", doc.ActiveLayer.Name)
        Assert.Contains("Befehl: plbox", echo)
        Assert.Empty(doc.ModelSpace)
    End Sub

    ''' <summary>
    ''' Under German culture, 600.5 still reaches the outline as 600.5, and Ändern with both sizes
    ''' empty names the layer from Dicke 16 alone.
    ''' </summary>
    <Fact>
    Sub A_point_is_the_decimal_mark_under_German_settings_and_Aendern_takes_empty_sizes()
        Dim doc = NewDrawing("0,0")
        German(
            Sub()
                Using form As New F_Werkstueck
                    form.Show()
                    form.Laenge.Text = "600.5" : form.Breite.Text = "400"
                    form.OK.PerformClick()
                End Using
            End Sub)
        Dim outline = Drawn(Of AcadPolyline)("CNC_S_19AX0AY0FX0FY0").Single()
        Assert.Equal({0, 0, 0, 600.5, 0, 0, 600.5, 400, 0, 0, 400, 0, 0, 0, 0}, outline.Coordinates.Select(Function(v) Math.Round(v, 6)))

        Dim picked = doc.ModelSpace.AddCircle({0.0, 0, 0}, 5)
        Pick(picked)
        Using form As New F_Werkstueck
            form.Show()
            form.Laenge.Text = "" : form.Breite.Text = "" : form.Dicke.Text = "16"
            form.Ändern.PerformClick()
        End Using
        Assert.Equal("CNC_S_16AX0AY0FX0FY0", picked.Layer)
    End Sub
End Class
