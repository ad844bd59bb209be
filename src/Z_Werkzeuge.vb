''' <summary>
''' Keeps the tool number chosen for each machining form and opens the forms. One public field per
''' form holds its tool number, set by WerkzeugWahlVariabel according to the global Formularwahl.
''' WerkzeugWahl and Werkzeugansicht each keep one static window and replace it on every call, while
''' Formular builds a new form each time.
''' </summary>
Module Z_Werkzeuge
    Public Ausgewählte_Werkzeuge As Double
    ''' <summary>
    ''' Defaults stay in effect until WerkzeugWahlVariabel overwrites them.
    ''' </summary>
    Public WerkzeugPolygon1 As Double = 146
    Public WerkzeugTasche1 As Double = 148
    Public WerkzeugFalz1 As Double = 148
    Public WerkzeugFormat1 As Double = 148
    Public WerkzeugKontur1 As Double = 148
    Public WerkzeugFreiform1 As Double = 148
    ''' <summary>
    ''' Only the field of the form named in Formularwahl changes; any other name leaves all fields
    ''' as they are.
    ''' </summary>
    Function WerkzeugWahlVariabel(ByVal Nr)

        If Formularwahl = "F_Polygonzug" Then
            WerkzeugPolygon1 = Nr
        End If
        If Formularwahl = "F_VTasche" Then
            WerkzeugTasche1 = Nr
        End If
        If Formularwahl = "F_Falz" Then
            WerkzeugFalz1 = Nr
        End If
        If Formularwahl = "F_Format" Then
            WerkzeugFormat1 = Nr
        End If
        If Formularwahl = "F_Kontur" Then
            WerkzeugKontur1 = Nr
        End If
        If Formularwahl = "F_FTasche" Then
            WerkzeugFreiform1 = Nr
        End If
        Return ""
    End Function

    Function WerkzeugWahl()
        ' The static reference outlives each call, so the previous window is disposed before a new
        ' one is shown, leaving at most one from this function.
        Static F_WerkzeugvariableWahl1 As F_WerkzeugvariableWahl

        If F_WerkzeugvariableWahl1 IsNot Nothing Then
            F_WerkzeugvariableWahl1.Dispose()
            F_WerkzeugvariableWahl1 = Nothing

        End If
        If F_WerkzeugvariableWahl1 Is Nothing Then
            F_WerkzeugvariableWahl1 = New F_WerkzeugvariableWahl()

        End If
        F_WerkzeugvariableWahl1.Show()
        Return ""
    End Function
    Function Werkzeugansicht()
        Static F_Werkzeug2 As F_Werkzeug
        If F_Werkzeug2 IsNot Nothing Then
            F_Werkzeug2.Dispose()
            F_Werkzeug2 = Nothing
        End If
        If F_Werkzeug2 Is Nothing Then
            F_Werkzeug2 = New F_Werkzeug()
        End If
        F_Werkzeug2.Show()
        Return ""
    End Function
    Function Formular(ByVal Formularöffnen)
        If Formularöffnen = "F_Kontur" Then
            ' The local variable starts as Nothing, so the check always passes and each call opens
            ' another window.
            Dim F_Kontur1 As F_Kontur = Nothing
            If F_Kontur1 Is Nothing Then
                F_Kontur1 = New F_Kontur()
            End If
            F_Kontur1.Show()
        ElseIf Formularöffnen = "F_Polygonzug" Then
            Dim F_Polygonzug1 As F_Polygonzug = Nothing
            If F_Polygonzug1 Is Nothing Then
                F_Polygonzug1 = New F_Polygonzug()
            End If
            F_Polygonzug1.Show()
        ElseIf Formularöffnen = "F_Falz" Then
            Dim F_Falz1 As F_Falz = Nothing
            If F_Falz1 Is Nothing Then
                F_Falz1 = New F_Falz()
            End If
            F_Falz1.Show()
        ElseIf Formularöffnen = "F_Format" Then
            Dim F_Format1 As F_Format = Nothing
            If F_Format1 Is Nothing Then
                F_Format1 = New F_Format()
            End If
            F_Format1.Show()
        ElseIf Formularöffnen = "F_FTasche" Then
            Dim F_FTasche1 As F_FTasche = Nothing
            If F_FTasche1 Is Nothing Then
                F_FTasche1 = New F_FTasche()
            End If
            F_FTasche1.Show()

        ElseIf Formularöffnen = "F_VTasche" Then
            Dim F_VTasche1 As F_VTasche = Nothing
            If F_VTasche1 Is Nothing Then
                F_VTasche1 = New F_VTasche()
            End If
            F_VTasche1.Show()
        End If
        Return ""
    End Function
End Module
