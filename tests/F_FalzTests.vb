''' <summary>
''' Drives the rebate form F_Falz through its OK button and checks both results: the component file
''' written into Settings.Komponente and the polyline drawn on a layer named for the side. Each test
''' first points Settings.Komponente at a fresh folder and queues the two edge points with
''' NewDrawing before the form opens, so the file and the drawing come from that run alone. The
''' chosen side fixes the layer suffix, the file name and where the four polyline corners go, and
''' Gleichlauf switches the Gegenlau value.
''' </summary>
Public Class F_FalzTests
    <Fact>
    Sub OK_writes_the_rebate_file_of_the_side_and_draws_its_polyline_on_the_current_layer()
        Settings.Komponente = NewFolder()
        Dim acad = NewDrawing("600,400", "0,400")
        Using form = ByFormular(Of F_Falz)()
            form.FBreite.Text = "12" : form.CNCZAchse.Text = "-3" : form.EMass1.Text = "10" : form.EMass2.Text = "15"
            form.OK.PerformClick()
        End Using
        ' Top edge (X+, the default), picked right to left: in by EMass1 and EMass2 from the
        ' corners, 20 beyond the edge and FBreite into the panel.
        Dim line = Drawn(Of AcadPolyline)("CNC_RW_Falz_X+").Single()
        ' Rounding to 6 places lets the coordinates compare exactly; worked through: 600 - EMass1
        ' 10 = 590, 0 + EMass2 15 = 15, 400 + 20 = 420 and 400 - FBreite 12 = 388.
        Assert.Equal({590, 420, 0, 590, 388, 0, 15, 388, 0, 15, 420, 0}, line.Coordinates.Select(Function(v) Math.Round(v, 6)))
        Assert.Equal("CNC_RW_Falz_X+", acad.ActiveLayer.Name)
        Assert.Equal(11, CInt(LayerColor(acad, "CNC_RW_Falz_X+")))
        ' The file starts with the <139 macro header and then lists the values in form order;
        ' CNCZAchse -3 is written as ZMass, and Werkzeug 148, Vorschub 5 and Gegenlau 1 come from
        ' fields this test leaves untouched.
        Assert.Equal({"<139 \Komponente\", "XA=""0""", "YA=""0""", "ZA=""0""", "EM=""1""",
                      "VA=""FBreite 12""", "VA=""ZMass -3""", "VA=""EMass1 10""", "VA=""EMass2 15""", "VA=""Werkzeug 148""",
                      "VA=""Vorschub 5""", "VA=""Gegenlau 1""", "KAT=""Komponentenmakro""", "MNM=""RW Falz"""},
                     IO.File.ReadAllLines(Settings.Komponente & "RWfalz_X_plus.txt"))
    End Sub

    <Theory>
    <InlineData("Richtung_X2", "0,0", "600,0", "X-", "X_minus", New Double() {10, -20, 10, 12, 585, 12, 585, -20})>
    <InlineData("Richtung_Y1", "600,0", "600,400", "Y+", "Y_plus", New Double() {620, 10, 588, 10, 588, 385, 620, 385})>
    <InlineData("Richtung_Y2", "0,400", "0,0", "Y-", "Y_minus", New Double() {-20, 390, 12, 390, 12, 15, -20, 15})>
    Sub Each_side_has_its_file_layer_and_polyline(side As String, start As String, ende As String, layer As String, file As String, xy As Double())
        Settings.Komponente = NewFolder()
        Dim acad = NewDrawing(start, ende)
        Using form = ByFormular(Of F_Falz)()
            Check(form, side) : form.Gleichlauf.Checked = True
            form.FBreite.Text = "12" : form.EMass1.Text = "10" : form.EMass2.Text = "15"
            form.OK.PerformClick()
        End Using
        Dim line = Drawn(Of AcadPolyline)("CNC_RW_Falz_" & layer).Single()
        ' Keeping only indices where i Mod 3 < 2 drops every Z value, so just the X,Y pairs are
        ' compared; for Y+ from 600,0 to 600,400 the corners are 600 + 20 = 620, 0 + 10, 600 - 12
        ' = 588 and 400 - 15 = 385.
        Assert.Equal(xy, line.Coordinates.Where(Function(v, i) i Mod 3 < 2).Select(Function(v) Math.Round(v, 6)))
        ' Checking Gleichlauf turns Gegenlau from 1 to 0.
        Assert.Contains("VA=""Gegenlau 0""", IO.File.ReadAllLines(Settings.Komponente & "RWfalz_" & file & ".txt"))
    End Sub

    <Fact>
    Sub A_point_is_the_decimal_mark_under_German_settings_and_an_empty_size_is_0()
        Settings.Komponente = NewFolder()
        NewDrawing("600,400", "0,400")
        German(
            Sub()
                Using form = ByFormular(Of F_Falz)()
                    form.FBreite.Text = "12.5" : form.EMass1.Text = "10.5" : form.EMass2.Text = ""
                    form.OK.PerformClick()
                End Using
            End Sub)
        Dim line = Drawn(Of AcadPolyline)("CNC_RW_Falz_X+").Single()
        ' Parsing 12.5 and 10.5 with the point gives 400 - 12.5 = 387.5 and 600 - 10.5 = 589.5;
        ' the empty EMass2 counts as 0, so the far corner sits on X = 0.
        Assert.Equal({589.5, 420, 0, 589.5, 387.5, 0, 0, 387.5, 0, 0, 420, 0}, line.Coordinates.Select(Function(v) Math.Round(v, 6)))
        Dim file = IO.File.ReadAllLines(Settings.Komponente & "RWfalz_X_plus.txt")
        Assert.Equal({"VA=""FBreite 12.5""", "VA=""EMass1 10.5""", "VA=""EMass2 0"""}, {file(5), file(7), file(8)})
    End Sub
End Class
