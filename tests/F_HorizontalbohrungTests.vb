''' <summary>
''' Checks F_Horizontalbohrung, which puts Horiz blocks along the edge between two picked points, on
''' a layer named from ZAchse. A spacing of 2 or more gives one row per OK, starting 20 inside the
''' first point or centred with Mitte. A smaller spacing places one block at each pick until the
''' pick is cancelled, and the side option sets the rotation of every block.
''' </summary>
Public Class F_HorizontalbohrungTests
    <Fact>
    Sub OK_inserts_one_row_of_Horiz_blocks_down_the_right_edge_and_stops()
        ' 400 long: Int((400 - 2 * 20) / 32) = 11, so 12 blocks from 20 below the first point.
        NewDrawing("600,400", "600,0", "600,900")
        Using form As New F_Horizontalbohrung
            form.Show()
            form.RasterD.Text = "32"
            form.OK.PerformClick()
        End Using

        Dim blocks = Drawn(Of AcadBlockReference)("CNC_HO9_5")
        ' The blocks sit at 380, 348 and so on down to 380 - 32 * 11 = 28, which is still 20 above
        ' the second point at 0.
        Assert.Equal(12, blocks.Count)
        Assert.Equal({600.0}, Spots(blocks.Select(Function(b) b.InsertionPoint(0))))
        Assert.Equal(Enumerable.Range(0, 12).Select(Function(i) 380.0 - 32 * i).Reverse(), Spots(blocks.Select(Function(b) b.InsertionPoint(1))))
        ' The Y scale 30 and the layer part 9_5 come from fields left untouched; the rotation is
        ' converted to degrees and rounded, giving 270 for the default side.
        Assert.All(blocks, Sub(b) Assert.Equal({"Horiz", "8", "30", "270"}, {b.Name, CStr(b.XScaleFactor), CStr(b.YScaleFactor), CStr(Math.Round(b.Rotation * 180 / Math.PI, 6))}))
        ' One row per OK: the next point is left unread.
        Assert.Equal("600,900", Console.In.ReadLine())
    End Sub

    <Fact>
    Sub A_spacing_below_2_places_single_blocks_until_the_pick_is_cancelled()
        NewDrawing("100,0", "250,0", "")
        Using form As New F_Horizontalbohrung
            form.Show()
            ' A spacing of 1 is below 2, ZAchse 8 names the layer CNC_HO8, and side Y2 turns each
            ' block by 180 degrees.
            form.RasterD.Text = "1" : form.ZAchse.Text = "8" : form.Richtung_Y2.Checked = True
            form.OK.PerformClick()
        End Using

        Dim blocks = Drawn(Of AcadBlockReference)("CNC_HO8")
        ' There is one block at each of the two picks, and the empty third input ends the loop.
        Assert.Equal({"100,0", "250,0"}, blocks.Select(Function(b) b.InsertionPoint(0) & "," & b.InsertionPoint(1)))
        Assert.All(blocks, Sub(b) Assert.Equal(180, Math.Round(b.Rotation * 180 / Math.PI, 6)))
    End Sub

    <Fact>
    Sub Mitte_centres_the_row_along_the_top_edge()
        ' 500 long: 15 blocks at 32, (500 - 14 * 32) / 2 = 26 in from the right-hand point, running left.
        NewDrawing("500,300", "0,300")
        Using form As New F_Horizontalbohrung
            form.Show()
            form.RasterD.Text = "32" : form.Richtung_Y1.Checked = True : form.Mitte.Checked = True
            form.OK.PerformClick()
        End Using

        Dim blocks = Drawn(Of AcadBlockReference)("CNC_HO9_5")
        ' Int((500 - 40) / 32) = 14 gives 15 blocks; the first is at 500 - 26 = 474 and the last
        ' at 474 - 14 * 32 = 26, and the expected values run from 26 up to 474.
        Assert.Equal(Enumerable.Range(0, 15).Select(Function(i) 26.0 + 32 * i), Spots(blocks.Select(Function(b) b.InsertionPoint(0))))
        Assert.Equal({300.0}, Spots(blocks.Select(Function(b) b.InsertionPoint(1))))
        ' Side Y1 leaves the rotation at 0.
        Assert.All(blocks, Sub(b) Assert.Equal(0, b.Rotation))
    End Sub

    <Fact>
    Sub A_point_is_the_decimal_mark_under_German_settings_and_an_empty_spacing_gives_single_blocks()
        NewDrawing("100,0", "")
        German(
            Sub()
                Using form As New F_Horizontalbohrung
                    form.Show()
                    form.DurchD.Text = "7.5" : form.RasterD.Text = ""
                    form.OK.PerformClick()
                End Using
            End Sub)
        Dim block = Drawn(Of AcadBlockReference)("CNC_HO9_5").Single()
        ' DurchD 7.5, parsed with the point as decimal mark, becomes the X scale.
        Assert.Equal({7.5, 30}, {block.XScaleFactor, block.YScaleFactor})
    End Sub
End Class
