''' <summary>
''' Checks F_Format opened the way the formatieren command opens it. OK writes Formatieren.txt into
''' Settings.Komponente, asks for a workpiece, copies it onto layer CNC_Formatieren and shows a
''' success message, while Ändern only rewrites the file. A cancelled pick still leaves the file
''' written, and a Komponente folder that does not exist comes back as an error message.
''' </summary>
Public Class F_FormatTests
    ''' <summary>The form as the command formatieren opens it, through Formular.</summary>
    Private Shared Function Opened() As F_Format
        Formular("F_Format")
        ' Last() picks the most recently opened F_Format among those still open.
        Return System.Windows.Forms.Application.OpenForms.OfType(Of F_Format)().Last()
    End Function

    Private Shared Function Values() As String()
        ' Only the VA= value lines are kept, in file order, so tests can compare values without
        ' the header and macro lines.
        Return IO.File.ReadAllLines(Settings.Komponente & "Formatieren.txt").Where(Function(l) l.StartsWith("VA=")).ToArray()
    End Function

    <Fact>
    Sub OK_writes_Formatieren_txt_and_copies_the_picked_workpiece_onto_CNC_Formatieren()
        Settings.Komponente = NewFolder()
        Dim doc = NewDrawing()
        Dim panel = doc.ModelSpace.AddPolyline({0.0, 0, 0, 600, 0, 0, 600, 400, 0, 0, 0, 0})
        ' The pick is answered with the panel's entity handle and a line feed, so the copy is made
        ' from that polyline.
        Console.SetIn(New IO.StringReader(panel.Handle & vbLf))
        Dim shown As List(Of String)
        Using form = Opened()
            form.Radius.Text = "2" : form.ZMass.Text = "-1" : form.Abstand.Text = "0.5" : form.Gleichlauf.Checked = True
            shown = Messages(Sub() form.OK.PerformClick())
        End Using

        Dim file = IO.File.ReadAllLines(Settings.Komponente & "Formatieren.txt")
        Assert.Equal({"<139 \Komponente\", "MNM=""Formatieren"""}, {file.First(), file.Last()})
        Assert.Equal({"VA=""Radius 2""", "VA=""ZMass -1""", "VA=""Abstand 0.5""", "VA=""Werkzeug 148""", "VA=""Vorschub 5""", "VA=""Vorsch_T 2""", "VA=""Gegenlau 0"""}, Values())
        Dim copy = Drawn(Of AcadPolyline)("CNC_Formatieren").Single()
        Assert.NotSame(panel, copy)
        ' The copy is a new entity with the same coordinates, and the original stays on layer 0.
        Assert.Equal(panel.Coordinates, copy.Coordinates)
        Assert.Equal("0", panel.Layer)
        Dim layer = doc.Layers.Item("CNC_Formatieren")
        Assert.Equal({"134", "Formatieren", "CNC_Formatieren"}, {CStr(CInt(layer.color)), layer.Linetype, doc.ActiveLayer.Name})
        Assert.Equal({"Die Komponente" & vbLf & ">>> Formatieren <<<" & vbLf & "wurde erfolgreich hinzugefügt!"}, shown)
    End Sub

    <Fact>
    Sub A_cancelled_pick_copies_nothing_and_Aendern_rewrites_the_file()
        Settings.Komponente = NewFolder()
        Dim doc = NewDrawing("")
        Using form = Opened()
            ' The empty input cancels the pick, so OK shows no message and adds nothing to model
            ' space; the file is still written, with Gegenlau 1 because Gleichlauf was unchecked.
            Assert.Empty(Messages(Sub() form.OK.PerformClick()))
        End Using
        Assert.Empty(doc.ModelSpace)
        Assert.Contains("VA=""Gegenlau 1""", Values())

        Using form = Opened()
            form.Radius.Text = "3" : form.Gleichlauf.Checked = True
            ' Ändern rewrites the same file and reports geändert instead of hinzugefügt.
            Assert.Equal({"Die Komponente" & vbLf & ">>> Formatieren <<<" & vbLf & "wurde erfolgreich geändert!"}, Messages(Sub() form.Ändern.PerformClick()))
        End Using
        Assert.Equal({"VA=""Radius 3""", "VA=""Gegenlau 0"""}, Values().Where(Function(l) l.Contains("Radius") OrElse l.Contains("Gegenlau")))
    End Sub

    <Fact>
    Sub An_error_after_the_form_is_hidden_is_shown()
        ' The subfolder fehlt/ is never created, so writing Formatieren.txt into it fails, and the
        ' error must come back as a message starting with Fehler aufgetreten:.
        Settings.Komponente = NewFolder() & "fehlt/"
        NewDrawing()
        Using form = Opened()
            Dim shown = Messages(Sub() form.OK.PerformClick())
            Assert.StartsWith("Fehler aufgetreten:", shown.Single())
        End Using
    End Sub
End Class
