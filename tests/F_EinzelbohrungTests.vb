''' <summary>
''' Checks that F_Einzelbohrung draws a circle at each picked point on a layer named from the depth,
''' with a radius of half the chosen diameter.
''' </summary>
Public Class F_EinzelbohrungTests
    <Fact>
    Sub OK_puts_a_hole_at_each_picked_point_until_the_pick_is_cancelled()
        Dim doc = NewDrawing("10,20", "30,40", "")
        Using form As New F_Einzelbohrung
            form.Show()
            ' Bo80 gives radius 4, and depth 12.5 gives layer CNC_Z_12_5, its decimal point
            ' written as an underscore.
            form.Bo80.Checked = True : form.Bohrtiefe.Text = "12.5"
            form.OK.PerformClick()
        End Using

        Dim holes = Drawn(Of AcadCircle)("CNC_Z_12_5")
        Assert.Equal({"10,20", "30,40"}, holes.Select(Function(c) c.Center(0) & "," & c.Center(1)))
        Assert.All(holes, Sub(c) Assert.Equal(4, c.Radius))
        Assert.Equal(AcColor.acGreen, doc.Layers.Item("CNC_Z_12_5").color)
    End Sub

    <Fact>
    Sub A_point_is_the_decimal_mark_under_German_settings()
        NewDrawing("10,20", "")
        ' Under German settings "5.5" still reads as 5.5, so the radius is 2.75.
        German(
            Sub()
                Using form As New F_Einzelbohrung
                    form.Show()
                    form.Bohrdurchmesser.Text = "5.5" : form.Bohrtiefe.Text = "12"
                    form.OK.PerformClick()
                End Using
            End Sub)
        Assert.Equal(2.75, Drawn(Of AcadCircle)("CNC_Z_12").Single().Radius)
    End Sub
End Class
