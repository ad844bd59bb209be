' Provides two AutoCAD commands that work on lightweight polylines and share the file
' Koordinaten.txt in the folder given by the Komponente setting. Textsch empties that file, lets
' the user pick objects on screen through a COM selection set named "Koordinaten", and, when
' exactly one polyline is picked, writes each vertex as "x / y" through Textschreiben. dxffilter
' prompts for a selection limited to LWPOLYLINE entities and only reports how many were picked. It
' opens and closes the file without writing to it.
Imports System.IO
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.DatabaseServices

Imports Autodesk.AutoCAD.Colors
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.Windows
Public Class ZZ_DXF_Filter

    Dim Punkt() As Punkttyp

    ''' <summary>
    ''' Gives the active drawing as a COM interop document, which Textsch uses for its ActiveX
    ''' selection set calls.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As _
           Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices. _
               Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property


    <CommandMethod("dxffilter")>
    Public Sub dxffilter()
        ' FileMode.OpenOrCreate keeps what Textsch wrote. The setting is joined without a
        ' separator, so it must end with one.
        Dim fs As New FileStream(My.Settings.Komponente & "Koordinaten.txt", FileMode.OpenOrCreate)
        Dim sw As New StreamWriter(fs)

        Dim ed As Editor

        Dim filterList() As TypedValue
        Dim filter As SelectionFilter
        Dim prompt_result As PromptSelectionResult

        Dim ss As SelectionSet

        ed = Autodesk.AutoCAD.ApplicationServices. _
          Core.Application.DocumentManager.MdiActiveDocument.Editor

        ReDim filterList(0)
        ' DXF group code 0 matches the entity type name, so only lightweight polylines can be
        ' picked.
        filterList(0) = New TypedValue(0, "LWPOLYLINE")
        filter = New SelectionFilter(filterList)

        prompt_result = ed.GetSelection(filter)

        If prompt_result.Status = PromptStatus.OK Then
            ss = prompt_result.Value

            Autodesk.AutoCAD.ApplicationServices.Core.Application.ShowAlertDialog("Es wurde(n) " & ss.Count.ToString() & " Objekte ausgewählt.")

        Else
            Autodesk.AutoCAD.ApplicationServices.Core. _
              Application.ShowAlertDialog( _
              "Es wurden 0 Objekte ausgewählt.")
        End If
        sw.Close()

    End Sub

    <CommandMethod("Textsch")>
    Public Sub Textsch()
        ' FileMode.Create empties the file at once, so a run that picks no polyline leaves it
        ' empty.
        Dim fs As New FileStream(My.Settings.Komponente & "Koordinaten.txt", FileMode.Create)
        Dim sw As New StreamWriter(fs)

        Dim ed As Editor

        Dim filterList() As TypedValue
        Dim filter As SelectionFilter
        Dim prompt_result As PromptSelectionResult

        Dim k As Long
        Dim ss As Autodesk.AutoCAD.Interop.AcadSelectionSet
        Dim Koordinaten, Koordinatentext

        Dim L1 As Long

        Dim Punkt() As Punkttyp

        ed = Autodesk.AutoCAD.ApplicationServices. _
          Core.Application.DocumentManager.MdiActiveDocument.Editor

        ReDim filterList(0)
        filter = New SelectionFilter(filterList)

        On Error Resume Next
        If Err.Number <> 0 Then prompt_result = ed.GetSelection(filter)
        ' Adding a name that already exists raises an error, which Resume Next ignores, so the
        ' next line finds the set from an earlier run.
        ThisDrawing.SelectionSets.Add("Koordinaten")
        ' An error from here on closes the file before it goes on to the caller.
        On Error GoTo Schliessen
        ss = ThisDrawing.SelectionSets.Item("Koordinaten")

        ' Clearing drops objects left over from the previous run of the reused set.
        ss.Clear()

        ss.SelectOnScreen()

        ' Any count other than one writes nothing.
        If ss.Count <> 1 Then

        Else
            ' If the picked object is not a lightweight polyline, this assignment fails and
            ' control goes to Schliessen.
            Dim LWP As Autodesk.AutoCAD.Interop.Common.AcadLWPolyline = ss(0)

            Koordinaten = LWP.Coordinates

            L1 = UBound(Koordinaten)
            ' Coordinates is a flat x,y array, so three vertices give UBound 5 and (5+1)/2 = 3
            ' vertices, and L1 then becomes 4.
            L1 = (L1 + 1) / 2
            L1 = L1 + 1

            ReDim Punkt(0 To L1)


            Koordinatentext = ""

            ' Slot 0 stays unused and slots 1 to L1-1 hold the vertices, for example 12.5,7 is
            ' written as "12.500 / 7.000".
            For k = 1 To L1 - 1

                Punkt(k).Rechtswert = Koordinaten((k - 1) * 2)
                Punkt(k).Hochwert = Koordinaten((k - 1) * 2 + 1)
                Koordinatentext = Format(Punkt(k).Rechtswert, "0.000") & " / " & Format(Punkt(k).Hochwert, "0.000")
                Textschreiben(sw, Koordinatentext)

            Next

            ' The last slot repeats the first vertex, which closes the ring in memory only.
            Punkt(L1).Rechtswert = Koordinaten(0)
            Punkt(L1).Hochwert = Koordinaten(1)
        End If
        sw.Close()
        Exit Sub
Schliessen:
        sw.Close()
        ' The error is passed on to the caller as an exception.
        Throw Err.GetException()

    End Sub
    ''' <summary>
    ''' Writes the text as one line to the writer it is given.
    ''' </summary>
    Function Textschreiben(ByVal sw, ByVal Koordinatentext)

        sw.WriteLine(Koordinatentext)
        Textschreiben = ""

    End Function

End Class
