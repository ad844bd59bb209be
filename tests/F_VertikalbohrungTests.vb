''' <summary>
''' Checks the vertical-drilling form, which turns each picked edge into a row of holes at a fixed
''' spacing. An edge is a start point followed by an end point or a typed length, and the chosen
''' side sets the direction the row runs. The hole diameter sets the circle radius and the depth
''' names the CNC_Lo layer. Picking repeats until it is cancelled. A spacing below 2 switches to
''' single holes at the picked points on another layer.
''' </summary>
Public Class F_VertikalbohrungTests
    ''' <summary>
    ''' The first row runs from X 580 down to 580 - 17 * 32 = 36 along Y 100. The second row starts
    ''' at 600,300 with a typed length of 250, and 25 holes in all is 18 + 7.
    ''' </summary>
    <Fact>
    Sub OK_drills_a_row_from_each_picked_edge_until_the_pick_is_cancelled()
        ' Right edge: rows run left. 600 long: Int((600 - 2 * 20) / 32) = 17, so 18 holes from 20 in.
        NewDrawing("600,100", "600,700", "600,300", "250", "")
        Using form As New F_Vertikalbohrung
            form.Show()
            form.DurchD.Text = "5" : form.TiefeD.Text = "13" : form.RasterD.Text = "32"
            form.OK.PerformClick()
        End Using

        Dim holes = Drawn(Of AcadCircle)("CNC_Lo13")
        Assert.All(holes, Sub(c) Assert.Equal(2.5, c.Radius))
        Dim first = holes.Where(Function(c) Math.Round(c.Center(1), 6) = 100).Select(Function(c) c.Center(0)).ToList()
        Assert.Equal(18, first.Count)
        Assert.Equal(Enumerable.Range(0, 18).Select(Function(i) 580.0 - 32 * i).Reverse(), Spots(first))
        ' 250 long: Int(210 / 32) = 6, so 7 holes from 580 to 388.
        Assert.Equal({388.0, 420, 452, 484, 516, 548, 580}, Spots(holes.Where(Function(c) Math.Round(c.Center(1), 6) = 300).Select(Function(c) c.Center(0))))
        Assert.Equal(25, holes.Count)
    End Sub

    ''' <summary>
    ''' Each picked point gets one circle of radius 4 on CNC_Z_14, and CNC_Lo14 receives no circles.
    ''' </summary>
    <Fact>
    Sub A_spacing_below_2_gives_single_holes_on_CNC_Z()
        NewDrawing("10,20", "30,40", "")
        ' The point of 1.5 is the decimal mark also under German settings.
        German(
            Sub()
                Using form As New F_Vertikalbohrung
                    form.Show()
                    form.RasterD.Text = "1.5"
                    form.OK.PerformClick()
                End Using
            End Sub)

        Dim holes = Drawn(Of AcadCircle)("CNC_Z_14")
        Assert.Equal({"10,20", "30,40"}, holes.Select(Function(c) c.Center(0) & "," & c.Center(1)))
        Assert.All(holes, Sub(c) Assert.Equal(4, c.Radius))
        Assert.Empty(Drawn(Of AcadCircle)("CNC_Lo14"))
    End Sub

    ''' <summary>
    ''' With Mitte, the 63 edge gets one hole at its middle, 31.5, and the 600 row ends at 28 + 17 *
    ''' 32 = 572.
    ''' </summary>
    <Fact>
    Sub Mitte_centres_each_row_on_its_own_edge()
        ' Bottom edge: rows run up. 63 long: one hole, 31.5 in. Then 600 long: 18 holes, (600 - 17 * 32) / 2 = 28 in.
        NewDrawing("100,0", "163,0", "300,0", "300,600", "")
        Using form As New F_Vertikalbohrung
            form.Show()
            form.RasterD.Text = "32" : form.Richtung_Y2.Checked = True : form.Mitte.Checked = True
            form.OK.PerformClick()
        End Using

        Dim holes = Drawn(Of AcadCircle)("CNC_Lo14")
        Assert.Equal({31.5}, Spots(holes.Where(Function(c) Math.Round(c.Center(0), 6) = 100).Select(Function(c) c.Center(1))))
        Dim second = holes.Where(Function(c) Math.Round(c.Center(0), 6) = 300).Select(Function(c) c.Center(1)).ToList()
        Assert.Equal(18, second.Count)
        Assert.Equal({28.0, 572}, {Spots(second).First(), Spots(second).Last()})
    End Sub
End Class
