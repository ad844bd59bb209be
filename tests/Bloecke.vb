''' <summary>
''' For the tests of the dialogs that insert blocks: their controls by name, the forms that
''' Formular opens, and the blocks drawn, one line each.
''' </summary>
Module Bloecke
    ''' <summary>Checks (or clears) the radio button or check box of that name on the form.</summary>
    Sub Check(form As Form, name As String, Optional value As Boolean = True)
        Dim box As Object = form.Controls.Find(name, True).Single()
        box.Checked = value
    End Sub

    ''' <summary>The form that Formular shows, as the commands VTasche, Falz etc. open it.</summary>
    Function ByFormular(Of T As Form)() As T
        Formular(GetType(T).Name)
        Return System.Windows.Forms.Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Each block reference as "name layer x,y,z rotation° xscale,yscale".</summary>
    Function Blocks(acad As AcadDocument) As String()
        Return acad.ModelSpace.OfType(Of AcadBlockReference)().Select(
            Function(b) String.Join(" ", b.Name, b.Layer, N(b.InsertionPoint), N(b.Rotation * 180 / Math.PI), N(b.XScaleFactor, b.YScaleFactor))).ToArray()
    End Function

    Private Function N(ParamArray values As Double()) As String
        Return String.Join(",", values.Select(Function(v) (Math.Round(v, 6) + 0.0).ToString(Globalization.CultureInfo.InvariantCulture)))
    End Function

    Function LayerColor(acad As AcadDocument, layer As String) As AcColor
        Return acad.Layers.Item(layer).color
    End Function
End Module
