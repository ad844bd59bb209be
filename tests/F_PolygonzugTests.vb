''' <summary>
''' Checks F_Polygonzug, which codes its fields into a layer name. OK makes that layer current and
''' either draws a polyline or, with Spline, sends the spline command, and Ändern moves the picked
''' objects onto the layer. A new layer gets red, while an existing one keeps its colour.
''' </summary>
Public Class F_PolygonzugTests
    <Fact>
    Sub OK_makes_the_coded_layer_current_and_draws_the_polyline_on_it()
        Dim doc = NewDrawing("0,0", "300,0", "300,40", "")
        Using form = ByFormular(Of F_Polygonzug)()
            form.CNCTiefe.Text = "8" : form.WerkzeugPolygon.Text = "146" : form.CNCVorschub.Text = "4" : form.CNCName.Text = "12"
            form.Links.Checked = True
            form.OK.PerformClick()
        End Using

        ' Tiefe 8, tool 146, feed 4 and name 12 appear as Fp8We146Vo4Na12, and Links adds L.
        Dim layer = doc.Layers.Item("CNC_Fp8We146Vo4Na12L")
        Assert.Equal(AcColor.acRed, layer.color)
        Assert.Same(layer, doc.ActiveLayer)
        ' The three points, ended by the empty input, give a lightweight polyline that holds only
        ' X,Y pairs.
        Assert.Equal({0.0, 0, 300, 0, 300, 40}, Drawn(Of AcadLWPolyline)(layer.Name).Single().Coordinates)
    End Sub

    <Fact>
    Sub Spline_sends_the_spline_command_and_an_existing_layer_keeps_its_colour()
        Dim doc = NewDrawing()
        ' The layer is green, and with neither Links nor Rechts chosen the name ends in N; feed 5
        ' comes from the field left untouched.
        doc.Layers.Add("CNC_Fp3We146Vo5Na7N").color = AcColor.acGreen
        Dim echo As String
        Using form = ByFormular(Of F_Polygonzug)()
            form.CNCTiefe.Text = "3" : form.WerkzeugPolygon.Text = "146" : form.CNCName.Text = "7"
            form.Spline1.Checked = True
            echo = CommandEcho(AddressOf form.OK.PerformClick)
        End Using

        Assert.Contains("Befehl: _spline", echo)
        Assert.Equal("CNC_Fp3We146Vo5Na7N", doc.ActiveLayer.Name)
        ' The layer is reused as it is, unlike F_Kontur, which resets an existing layer.
        Assert.Equal(AcColor.acGreen, doc.ActiveLayer.color)
    End Sub

    <Fact>
    Sub Aendern_moves_the_picked_objects_onto_the_coded_layer()
        Dim doc = NewDrawing()
        Dim picked = doc.ModelSpace.AddCircle(New Double() {10, 10, 0}, 5)
        Dim other = doc.ModelSpace.AddCircle(New Double() {50, 10, 0}, 5)
        Pick(picked)
        Using form = ByFormular(Of F_Polygonzug)()
            form.CNCTiefe.Text = "8" : form.WerkzeugPolygon.Text = "146" : form.CNCName.Text = "12"
            form.Rechts.Checked = True
            form.Ändern.PerformClick()
        End Using

        ' Rechts gives R, and only the picked circle moves.
        Assert.Equal("CNC_Fp8We146Vo5Na12R", picked.Layer)
        Assert.Equal("0", other.Layer)
        Assert.Equal(AcColor.acRed, doc.Layers.Item(picked.Layer).color)
    End Sub
End Class
