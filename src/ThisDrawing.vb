' Registers the AutoCAD commands of this add-in, each of which opens a form after Berechtigung()
' returns True. Most commands keep their form in a Shared field, create it on first use and reuse
' it on later calls. Opti and Werkzeug instead dispose any earlier form and build a fresh one on
' every call. formatieren, Polygonzug, Kontur, VTasche, FTasche and Falz keep no field and pass
' the form's name as a string to Formular. Because the fields are Shared, one cached form is
' shared by all instances of this class.
Imports Autodesk.AutoCAD.Runtime

Public Class ThisDrawing

    Private Shared ModelSpace As Object


    ''' <summary>
    ''' Holds the options form between calls, but Opti replaces it each time, so it never lives past
    ''' the next Opti command.
    ''' </summary>
    Private Shared Me_Optionen As F_Optionen = Nothing
    <CommandMethod("Opti")>
    Public Sub Opti()
        ' The old form is disposed before the permission check runs, so if Berechtigung() then
        ' returns False, no options form is left at all.
        If Me_Optionen IsNot Nothing Then
            Me_Optionen.Dispose()
            Me_Optionen = Nothing
        End If
        ' Each command runs nothing unless Berechtigung() returns True, so a denied call leaves
        ' the cached field as it was.
        If Berechtigung() Then
            If Me_Optionen Is Nothing Then Me_Optionen = New F_Optionen
            Me_Optionen.Show()
        End If
    End Sub

    Private Shared Me_Post As F_Post = Nothing
    <CommandMethod("Post")>
    Public Sub Post()
        If Berechtigung() Then
            ' Lazy creation: on the first Post the field is Nothing and a form is built; on a
            ' second Post the same object is shown again, keeping whatever the user had entered.
            If Me_Post Is Nothing Then Me_Post = New F_Post
            Me_Post.Show()
        End If
    End Sub

    Private Shared Me_Werkstueck As F_Werkstueck = Nothing
    <CommandMethod("Werkstück")>
    Public Sub Werkstück()
        If Berechtigung() Then
            If Me_Werkstueck Is Nothing Then Me_Werkstueck = New F_Werkstueck
            Me_Werkstueck.Show()
        End If
    End Sub

    ''' <summary>
    ''' The command name "formatieren" differs from the method name Formatieren1; users type the
    ''' attribute's string at the prompt.
    ''' </summary>
    <CommandMethod("formatieren")>
    Public Sub Formatieren1()
        If Berechtigung() Then
            ' No form is cached here; only the name "F_Format" is handed to Formular, so whether a
            ' form is reused depends entirely on Formular.
            Formular("F_Format")
        End If
    End Sub

    Private Shared Me_Boden As F_Boden = Nothing
    <CommandMethod("Boden")>
    Public Sub Boden()
        If Berechtigung() Then
            If Me_Boden Is Nothing Then Me_Boden = New F_Boden
            Me_Boden.Show()
        End If
    End Sub

    Private Shared Me_Haupt As F_Haupt = Nothing
    <CommandMethod("Haupt")>
    Public Sub Haupt()
        If Berechtigung() Then
            If Me_Haupt Is Nothing Then Me_Haupt = New F_Haupt
            Me_Haupt.Show()
        End If
    End Sub

    Private Shared Me_EBohrung As F_Einzelbohrung = Nothing
    <CommandMethod("EBohrung")>
    Public Sub Einzelbohrung()
        If Berechtigung() Then
            If Me_EBohrung Is Nothing Then Me_EBohrung = New F_Einzelbohrung
            Me_EBohrung.Show()
        End If
    End Sub

    Private Shared Me_HBohrung As F_Horizontalbohrung = Nothing
    <CommandMethod("HBohrung")>
    Public Sub Horizontalbohrung()
        If Berechtigung() Then
            If Me_HBohrung Is Nothing Then Me_HBohrung = New F_Horizontalbohrung
            Me_HBohrung.Show()
        End If
    End Sub

    Private Shared Me_VBohrung As F_Vertikalbohrung = Nothing
    <CommandMethod("VBohrung")>
    Public Sub Vertikalbohrung()
        If Berechtigung() Then
            If Me_VBohrung Is Nothing Then Me_VBohrung = New F_Vertikalbohrung
            Me_VBohrung.Show()
        End If
    End Sub

    <CommandMethod("Polygonzug")>
    Public Sub Polygonzug()
        If Berechtigung() Then
            Formular("F_Polygonzug")
        End If
    End Sub


    <CommandMethod("Kontur")>
    Public Sub Kontur()
        If Berechtigung() Then
            Formular("F_Kontur")
        End If
    End Sub

    Private Shared Me_HFraesen As F_Horizontalfraesen = Nothing
    ''' <summary>
    ''' The prompt command is "Horizontal", while the method and field refer to horizontal milling.
    ''' </summary>
    <CommandMethod("Horizontal")>
    Public Sub Horizontalfraesen()
        If Berechtigung() Then
            If Me_HFraesen Is Nothing Then Me_HFraesen = New F_Horizontalfraesen
            Me_HFraesen.Show()
        End If
    End Sub

    Private Shared Me_Saege As F_Saege = Nothing
    ''' <summary>
    ''' Typing "Nuten" opens F_Saege, so renaming the method does not change what users type.
    ''' </summary>
    <CommandMethod("Nuten")>
    Public Sub Saege()
        If Berechtigung() Then
            If Me_Saege Is Nothing Then Me_Saege = New F_Saege
            Me_Saege.Show()
        End If
    End Sub

    <CommandMethod("VTasche")>
    Public Sub VTasche()
        If Berechtigung() Then
            Formular("F_VTasche")
        End If
    End Sub


    Private Shared Me_HTasche As F_HTasche = Nothing
    <CommandMethod("HTasche")>
    Public Sub HTasche()
        If Berechtigung() Then
            If Me_HTasche Is Nothing Then Me_HTasche = New F_HTasche
            Me_HTasche.Show()
        End If
    End Sub

    <CommandMethod("FTasche")>
    Public Sub FTasche()
        If Berechtigung() Then
            Formular("F_FTasche")
        End If
    End Sub

    Private Shared Me_Zargen As F_Zargen = Nothing
    <CommandMethod("Zarge")>
    Public Sub Zargen()
        If Berechtigung() Then
            If Me_Zargen Is Nothing Then Me_Zargen = New F_Zargen
            Me_Zargen.Show()
        End If
    End Sub

    <CommandMethod("Falz")>
    Public Sub Falz()
        If Berechtigung() Then
            Formular("F_Falz")
        End If
    End Sub

    Private Shared Me_Topfband As F_Topfband = Nothing
    <CommandMethod("Topfband")>
    Public Sub Topfband()
        If Berechtigung() Then
            If Me_Topfband Is Nothing Then Me_Topfband = New F_Topfband
            Me_Topfband.Show()
        End If
    End Sub

    Private Shared Me_Montageplatte As F_Montageplatte = Nothing
    <CommandMethod("Montageplatte")>
    Public Sub Montageplatte()
        If Berechtigung() Then
            If Me_Montageplatte Is Nothing Then Me_Montageplatte = New F_Montageplatte
            Me_Montageplatte.Show()
        End If
    End Sub

    Private Shared Me_Schrankverbinder As F_Schrankverbinder = Nothing
    <CommandMethod("Schrankverbinder")>
    Public Sub Schrankverbinder()
        If Berechtigung() Then
            If Me_Schrankverbinder Is Nothing Then Me_Schrankverbinder = New F_Schrankverbinder
            Me_Schrankverbinder.Show()
        End If
    End Sub

    Private Shared Me_Auszug As F_Auszug = Nothing
    <CommandMethod("Auszug")>
    Public Sub Auszug()
        If Berechtigung() Then
            If Me_Auszug Is Nothing Then Me_Auszug = New F_Auszug
            Me_Auszug.Show()
        End If
    End Sub

    Private Shared Me_WerkzeugVari As F_Werkzeugvariable = Nothing
    <CommandMethod("Werkzeug")>
    Public Sub Werkzeug()

        ' As in Opti, a new F_Werkzeugvariable is built on every call, so it starts from its
        ' construction state each time rather than keeping edits from an earlier session.
        If Me_WerkzeugVari IsNot Nothing Then
            Me_WerkzeugVari.Dispose()
            Me_WerkzeugVari = Nothing
        End If
        If Berechtigung() Then
            If Me_WerkzeugVari Is Nothing Then Me_WerkzeugVari = New F_Werkzeugvariable
            Me_WerkzeugVari.Show()
        End If
    End Sub

    Private Shared Me_Grafik As F_Grafischer_Kommentar = Nothing
    <CommandMethod("GK")>
    Public Sub Grafik()
        If Berechtigung() Then
            If Me_Grafik Is Nothing Then Me_Grafik = New F_Grafischer_Kommentar
            Me_Grafik.Show()
        End If
    End Sub

    Private Shared Me_Schieben As G_Schieben = Nothing
    ''' <summary>
    ''' CommandFlags.Session runs this command in the application context rather than within a
    ''' single document's command context.
    ''' </summary>
    <CommandMethod("SS", CommandFlags.Session)>
    Public Sub Schieben()
        If Berechtigung() Then
            ' G_Schieben is cached like the F_ forms: it is built once and shown again on later SS
            ' calls.
            If Me_Schieben Is Nothing Then Me_Schieben = New G_Schieben
            Me_Schieben.Show()
        End If
    End Sub

    Private Shared Me_Pfade As F_Pfade = Nothing
    ''' <summary>
    ''' PfadCadCam also uses CommandFlags.Session, and like SS it reuses one shared F_Pfade instance
    ''' after the first call.
    ''' </summary>
    <CommandMethod("PfadCadCam", CommandFlags.Session)>
    Public Sub Pfade()
        If Berechtigung() Then
            If Me_Pfade Is Nothing Then Me_Pfade = New F_Pfade
            Me_Pfade.Show()
        End If
    End Sub

End Class
