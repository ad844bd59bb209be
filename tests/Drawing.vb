Imports Autodesk.AutoCAD.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' For the tests: a new empty drawing in the AutoCAD stand-in with the answers its command line
''' will read, and the entities that the dialogs drew.
''' </summary>
Module Drawing
    Function NewDrawing(ParamArray answers As String()) As AcadDocument
        Dim doc As New Document
        Core.Application.DocumentManager.MdiActiveDocument = doc
        Console.SetIn(New IO.StringReader(String.Join(vbLf, answers) & vbLf))
        Return doc.GetAcadDocument()
    End Function

    Function Drawn(Of T As AcadEntity)(layer As String) As List(Of T)
        Dim acad As AcadDocument = Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        Return acad.ModelSpace.OfType(Of T)().Where(Function(e) e.Layer = layer).ToList()
    End Function

    ''' <summary>
    ''' Runs the action while closing each message box and modal dialog that it shows, as a user
    ''' would; returns their texts (a message box's message, else the dialog's title).
    ''' </summary>
    Function Messages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each shown In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        Dim message = shown.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        texts.Add(If(message Is Nothing, shown.Text, CStr(message.GetValue(shown))))
                        shown.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>The plug-in's settings (My.Settings of NorraRix).</summary>
    ReadOnly Property Settings As Global.NorraRix.My.MySettings
        Get
            Return Global.NorraRix.My.MySettings.Default
        End Get
    End Property

    ''' <summary>A new empty folder, its path ending with a separator as the settings' paths do.</summary>
    Function NewFolder() As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "norrarix-" & Guid.NewGuid().ToString("N")) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(path)
        Return path
    End Function

    ''' <summary>The distinct values, rounded to 6 places, in order.</summary>
    Function Spots(values As IEnumerable(Of Double)) As Double()
        Return values.Select(Function(v) Math.Round(v, 6)).Distinct().OrderBy(Function(v) v).ToArray()
    End Function

    ''' <summary>The form that Formular shows, as the commands VTasche, Falz etc. open it.</summary>
    Function ByFormular(Of T As Form)() As T
        Formular(GetType(T).Name)
        Return System.Windows.Forms.Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>What the action wrote on the command line (the stand-in echoes there).</summary>
    Function CommandEcho(action As Action) As String
        Dim saved = Console.Out, echo As New IO.StringWriter
        Console.SetOut(echo)
        Try
            action()
        Finally
            Console.SetOut(saved)
        End Try
        Return echo.ToString()
    End Function

    ''' <summary>The next pick on the command line selects these objects.</summary>
    Sub Pick(ParamArray picked As AcadEntity())
        Console.SetIn(New IO.StringReader(String.Join(" ", picked.Select(Function(e) e.Handle)) & vbLf))
    End Sub

    ''' <summary>Checks (or clears) the radio button or check box of that name on the form.</summary>
    Sub Check(form As Form, name As String, Optional value As Boolean = True)
        Dim box As Object = form.Controls.Find(name, True).Single()
        box.Checked = value
    End Sub

    ''' <summary>Each block reference as "name layer x,y,z rotation° xscale,yscale".</summary>
    Function Blocks(acad As AcadDocument) As String()
        Return acad.ModelSpace.OfType(Of AcadBlockReference)().Select(
            Function(b) String.Join(" ", b.Name, b.Layer, N(b.InsertionPoint), N(b.Rotation * 180 / Math.PI), N(b.XScaleFactor, b.YScaleFactor))).ToArray()
    End Function

    Private Function N(ParamArray values As Double()) As String
        Return String.Join(",", values.Select(Function(v) (Math.Round(v, 6) + 0.0).ToString(Globalization.CultureInfo.InvariantCulture)))
    End Function

    ''' <summary>Runs the action under German regional settings, where the comma is the decimal mark.</summary>
    Sub German(action As Action)
        Dim before = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

    Function LayerColor(acad As AcadDocument, layer As String) As AcColor
        Return acad.Layers.Item(layer).color
    End Function
End Module
