''' <summary>
''' Drives the saw-groove form through its OK and Ändern buttons against a scripted drawing and
''' checks the layer it builds. OK composes a layer name from the field values and makes that layer
''' current, with a colour chosen by the Gleichlauf and Gegenlauf options. It then draws on that
''' layer, either as a lightweight polyline through the picked points or by sending the line
''' command. Ändern moves objects picked afterwards onto a layer of the same name, so each test
''' fills the fields before it presses a button.
''' </summary>
Public Class F_SaegeTests
    ''' <summary>
    ''' Nuttiefe 8 shows up as NC8, Abstand 2 as Ab2 and the Rechts option as the trailing R. The
    ''' two picked points become the polyline's X,Y pairs 0,0 and 500,0.
    ''' </summary>
    <Fact>
    Sub OK_makes_the_coded_saw_layer_current_and_draws_the_polyline_on_it()
        Dim doc = NewDrawing("0,0", "500,0", "")
        Using form As New F_Saege
            form.Show()
            form.Nuttiefe.Text = "8" : form.Rechts.Checked = True : form.Abstand.Text = "2"
            form.Polylinie1.Checked = True
            form.OK.PerformClick()
        End Using

        ' Vorschub 5, Nutbreite 4, Zustellung 80, Aggregat 40, Modus 1, both Gleichlauf (colour 30) as given.
        Dim layer = doc.Layers.Item("CNC_NC8AG40Vo5Nb4Zu80Ab2Mo1GL1R")
        Assert.Equal(30, CInt(layer.color))
        Assert.Same(layer, doc.ActiveLayer)
        Assert.Equal({0.0, 0, 500, 0}, Drawn(Of AcadLWPolyline)(layer.Name).Single().Coordinates)
    End Sub

    ''' <summary>
    ''' A Vorschub of 0 leaves the Vo part out of the name, while Vorritztiefe 1 adds VTi1. With
    ''' both options on Gegenlauf the name ends in GL4 and the colour is 60 instead of 30, and
    ''' without Rechts the name ends in N.
    ''' </summary>
    <Fact>
    Sub Fields_at_0_drop_out_Gegenlauf_gives_GL4_and_Linie_sends_the_line_command()
        Dim doc = NewDrawing()
        Dim echo As String
        Using form As New F_Saege
            form.Show()
            form.Nuttiefe.Text = "8" : form.Vorschub.Text = "0" : form.Vorritztiefe.Text = "1" : form.Mod2.Checked = True
            form.VorGegenlauf.Checked = True : form.NutenGegenlauf.Checked = True
            echo = CommandEcho(AddressOf form.OK.PerformClick)
        End Using

        Assert.Contains("Befehl: _line", echo)
        Assert.Equal("CNC_NC8AG40Nb4VTi1Zu80Mo2GL4N", doc.ActiveLayer.Name)
        Assert.Equal(60, CInt(doc.ActiveLayer.color))
    End Sub

    ''' <summary>
    ''' The groove's own layer is the reference, so the test holds for whatever name the decimals
    ''' 8.5, 3.2 and 1.5 produce. The unpicked circle stays on layer 0.
    ''' </summary>
    <Fact>
    Sub Aendern_moves_the_picked_objects_onto_the_layer_OK_draws_on_also_with_decimals()
        Dim doc = NewDrawing("0,0", "500,0", "")
        Dim picked = doc.ModelSpace.AddCircle(New Double() {10, 10, 0}, 5)
        Dim other = doc.ModelSpace.AddCircle(New Double() {50, 10, 0}, 5)
        Using form As New F_Saege
            form.Show()
            form.Nuttiefe.Text = "8.5" : form.Nutbreite.Text = "3.2" : form.Vorritztiefe.Text = "1.5" : form.Polylinie1.Checked = True
            form.OK.PerformClick()
            Dim groove = doc.ModelSpace.OfType(Of AcadLWPolyline)().Single()
            Pick(picked)
            form.Show()
            form.Ändern.PerformClick()

            Assert.Equal(groove.Layer, picked.Layer)
            Assert.Equal("0", other.Layer)
        End Using
    End Sub

    ''' <summary>
    ''' Empty Vorschub and Zustellung fields leave out Vo and Zu, just as 0 would, and Ändern
    ''' reaches the same name as OK.
    ''' </summary>
    <Fact>
    Sub Empty_fields_count_as_0_in_OK_and_Aendern()
        Dim doc = NewDrawing("")
        Dim picked = doc.ModelSpace.AddCircle(New Double() {10, 10, 0}, 5)
        Using form As New F_Saege
            form.Show()
            form.Nuttiefe.Text = "8" : form.Vorschub.Text = "" : form.Zustellung.Text = ""
            form.OK.PerformClick()
            Assert.Equal("CNC_NC8AG40Nb4Mo1GL1N", doc.ActiveLayer.Name)
            Pick(picked)
            form.Show()
            form.Ändern.PerformClick()
        End Using
        Assert.Equal("CNC_NC8AG40Nb4Mo1GL1N", picked.Layer)
    End Sub
End Class
