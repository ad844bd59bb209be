''' <summary>
''' Checks F_Boden, which draws a panel outline from the picked corner and a row of Horiz blocks
''' down each of its two side edges. Layer names are built from the thickness, with a decimal point
''' written as an underscore. Each test fills the fields, presses OK and reads the outline and
''' blocks back by layer.
''' </summary>
Public Class F_BodenTests
    ''' <summary>Draws a panel at 0,0 with the form's defaults (Ø8, depth 30, from 20 at 96) and the given fields.</summary>
    Private Shared Sub Boden(laenge As String, breite As String, dicke As String, vorne As Boolean)
        NewDrawing("0,0")
        Using form As New F_Boden
            form.Show()
            form.Laenge.Text = laenge : form.Breite.Text = breite : form.Dicke.Text = dicke
            form.Vorne.Checked = vorne
            form.OK.PerformClick()
        End Using
    End Sub

    <Fact>
    Sub OK_draws_the_outline_and_a_row_of_Horiz_blocks_down_each_edge()
        Boden("800", "500", "19", False)

        Dim outline = Drawn(Of AcadPolyline)("CNC_S_19AX0AY0FX0FY0").Single()
        Assert.Equal({0, 0, 0, 800, 0, 0, 800, 500, 0, 0, 500, 0, 0, 0, 0}, outline.Coordinates.Select(Function(v) Math.Round(v, 6)))
        ' Half of 19 names the layer. Int((500 - 2 * 20) / 96) = 4: five blocks per edge from the top, 20 in.
        Dim blocks = Drawn(Of AcadBlockReference)("CNC_HO9_5")
        ' Five blocks per edge on two edges gives 10.
        Assert.Equal(10, blocks.Count)
        ' The scale factors carry the hole diameter 8 and depth 30.
        Assert.All(blocks, Sub(b) Assert.Equal({"Horiz", "8", "30"}, {b.Name, CStr(b.XScaleFactor), CStr(b.YScaleFactor)}))
        ' Blocks on the right edge at X 800 are turned 270°, those on the left edge at X 0 are
        ' turned 90°.
        For Each edge In {(X:=800.0, Degrees:=270.0), (X:=0.0, Degrees:=90.0)}
            Dim row = blocks.Where(Function(b) Math.Round(b.InsertionPoint(0), 6) = edge.X).ToList()
            ' The row starts at 500 - 20 = 480 and steps down by 96 to 96.
            Assert.Equal({96.0, 192, 288, 384, 480}, Spots(row.Select(Function(b) b.InsertionPoint(1))))
            Assert.Equal({edge.Degrees}, Spots(row.Select(Function(b) b.Rotation * 180 / Math.PI)))
        Next
    End Sub

    <Fact>
    Sub The_other_stop_edge_starts_the_rows_at_the_bottom_and_a_decimal_thickness_names_both_layers()
        ' The point of 18.5 is the decimal mark also under German settings.
        German(Sub() Boden("600", "300", "18.5", True))

        Assert.Single(Drawn(Of AcadPolyline)("CNC_S_18_5AX0AY0FX0FY0"))
        Dim blocks = Drawn(Of AcadBlockReference)("CNC_HO9_25")
        Assert.Equal({0.0, 600}, Spots(blocks.Select(Function(b) b.InsertionPoint(0))))
        ' Vorne starts at Y 20 and steps up. Int((300 - 40) / 96) = 2 gives 3 blocks per edge at
        ' 20, 116 and 212, so 6 in all, and 18.5 / 2 = 9.25 gives CNC_HO9_25.
        Assert.Equal({20.0, 116, 212}, Spots(blocks.Select(Function(b) b.InsertionPoint(1))))
        Assert.Equal(6, blocks.Count)
    End Sub

    <Fact>
    Sub A_panel_narrower_than_twice_the_start_gets_no_blocks()
        ' With width 30, (30 - 2 * 20) / 96 is below zero, so no block fits between the two
        ' starts.
        Boden("600", "30", "19", False)

        Assert.Single(Drawn(Of AcadPolyline)("CNC_S_19AX0AY0FX0FY0"))
        Assert.Empty(Drawn(Of AcadBlockReference)("CNC_HO9_5"))
    End Sub

    <Fact>
    Sub Empty_start_and_spacing_count_as_0_and_give_one_block_at_each_corner()
        NewDrawing("0,0")
        Using form As New F_Boden
            form.Show()
            ' With start and spacing 0, each row is the single point at the top, Y 300. The
            ' ordered assertion below expects the right edge before the left.
            form.Laenge.Text = "600" : form.Breite.Text = "300" : form.Dicke.Text = "19" : form.AnfangD.Text = "" : form.RasterD.Text = ""
            form.OK.PerformClick()
        End Using
        Dim blocks = Drawn(Of AcadBlockReference)("CNC_HO9_5")
        Assert.Equal({"600,300", "0,300"}, blocks.Select(Function(b) Math.Round(b.InsertionPoint(0), 6) & "," & Math.Round(b.InsertionPoint(1), 6)))
    End Sub
End Class
