Imports Autodesk.AutoCAD.Runtime

Public Class G_SchiebenTests
    ''' <summary>
    ''' The two handles fed through the console are the selection that sss receives. The move is
    ''' 10,5 with the empty Z taken as 0, every polyline vertex shifts by the same amount, and the
    ''' third circle stays put.
    ''' </summary>
    <Fact>
    Sub OK_sends_sss_which_moves_the_picked_objects_only()
        Dim doc = NewDrawing()
        Dim circle = doc.ModelSpace.AddCircle({10.0, 20, 0}, 5)
        Dim outline = doc.ModelSpace.AddPolyline({0.0, 0, 0, 50, 0, 0, 50, 30, 0})
        Dim other = doc.ModelSpace.AddCircle({100.0, 100, 0}, 5)
        Console.SetIn(New IO.StringReader(circle.Handle & " " & outline.Handle & vbLf))
        Dim texts = Messages(
            Sub()
                Using form As New G_Schieben
                    form.Show()
                    ' An empty field moves nothing along its axis.
                    form.SchiebenX.Text = "10" : form.SchiebenY.Text = "5" : form.SchiebenZ.Text = ""
                    form.OK.PerformClick()
                End Using
            End Sub)

        ' Messages collects what is shown, so an empty list means nothing was reported.
        Assert.Empty(texts)
        Assert.Equal({20.0, 25, 0}, circle.Center)
        Assert.Equal({10.0, 5, 0, 60, 5, 0, 60, 35, 0}, outline.Coordinates)
        Assert.Equal({100.0, 100, 0}, other.Center)
    End Sub

    ''' <summary>
    ''' The empty scripted answer leaves the selection empty. sss is run by name from the command
    ''' table, and it only reports, without moving the circle.
    ''' </summary>
    <Fact>
    Sub sss_with_an_empty_selection_moves_nothing_and_says_so()
        Dim doc = NewDrawing("")
        Dim circle = doc.ModelSpace.AddCircle({10.0, 20, 0}, 5)
        GetType(G_Schieben).Assembly.GetName() ' the plug-in is loaded, as by the host's NETLOAD
        Dim texts = Messages(Sub() CommandTable.Run("sss"))
        Assert.Equal({"Keine Objekt(e) gewählt"}, texts)
        Assert.Equal({10.0, 20, 0}, circle.Center)
    End Sub
End Class
