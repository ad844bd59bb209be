Public Class F_HauptTests
    <Fact>
    Sub OK_draws_the_outline_the_dowel_holes_and_the_shelf_pin_rows()
        NewDrawing("0,0")
        Using form As New F_Haupt
            form.Show()
            form.Laenge.Text = "800" : form.Breite.Text = "560" : form.Dicke.Text = "19"
            form.LaengeR.Text = "100"
            form.OK.PerformClick()
        End Using

        Dim outline = Drawn(Of AcadPolyline)("CNC_S_19AX0AY0FX0FY0").Single()
        Assert.Equal({0, 0, 0, 800, 0, 0, 800, 560, 0, 0, 560, 0, 0, 0, 0}, outline.Coordinates.Select(Function(v) Math.Round(v, 6)))
        ' Hinten: dowel rows half the thickness in from both ends, from the top edge down in steps of 96.
        Dim dowels = Drawn(Of AcadCircle)("CNC_Lo14")
        Assert.Equal(12, dowels.Count)
        Assert.All(dowels, Sub(c) Assert.Equal(4, c.Radius))
        Assert.Equal({9.5, 790.5}, Spots(dowels.Select(Function(c) c.Center(0))))
        Assert.Equal({60.0, 156, 252, 348, 444, 540}, Spots(dowels.Select(Function(c) c.Center(1))))
        ' 100 at 32 gives 4 holes from 48, 38 below the top edge and 448 further down.
        Dim pins = Drawn(Of AcadCircle)("CNC_Lo12")
        Assert.Equal(8, pins.Count)
        Assert.Equal({656.0, 688, 720, 752}, Spots(pins.Select(Function(c) c.Center(0))))
        Assert.Equal({74.0, 522}, Spots(pins.Select(Function(c) c.Center(1))))
    End Sub

    <Fact>
    Sub Empty_fields_count_as_0_and_a_point_is_the_decimal_mark_under_German_settings()
        NewDrawing("0,0")
        German(
            Sub()
                Using form As New F_Haupt
                    form.Show()
                    form.Laenge.Text = "800" : form.Breite.Text = "560" : form.Dicke.Text = "18.5"
                    form.RasterD.Text = "" : form.LichteM.Text = ""
                    ' Mitte puts the shelf-pin rows in the middle of the length.
                    form.MitteR.Checked = True
                    Assert.Equal("400", form.AnfangR.Text)
                    form.OK.PerformClick()
                End Using
            End Sub)
        ' Spacing 0: one dowel at each end, half of 18.5 in, on the layer of 18.5 - 5.
        Dim dowels = Drawn(Of AcadCircle)("CNC_Lo13_5")
        Assert.Equal({9.25, 790.75}, Spots(dowels.Select(Function(c) c.Center(0))))
        Assert.Equal(2, dowels.Count)
    End Sub
End Class
