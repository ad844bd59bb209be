''' <summary>
''' Public module-level state shared across the program: a pi constant, registration fields, a fixed
''' file path, late-bound Object slots for machining and form values, Block flags, Double counters
''' and x/y/z coordinates.
''' </summary>
Module Z_Konstante
    '----------------------------------------
    Public Const pi = 3.14159265358979

    ''' <summary>
    ''' Being declared As Object, these and the other Object fields accept any value, are bound at
    ''' run time, and stay Nothing until they are assigned.
    ''' </summary>
    Public Schule_reg           As Object
    Public Schüler_reg         As Object
    Public Firma_reg      As Object
    Public Registriernummer_reg      As Object

    ''' <summary>
    ''' This absolute path is fixed at compile time, so changing it requires a rebuild.
    ''' </summary>
    Public Const Pfad_Berechtigung     As String = "C:\ProgramData\sbl_net.dll"

    Public EM As Object
    Public MDA As Object
    Public MDE As Object
    Public AB As Object
    Public ZM As Object
    Public VO As Object
    Public WE As Object
    Public RK As Object
    Public Ebene As Object
    Public Länge As Object
    Public Breite As Object
    Public Dicke As Object
    Public Ko1 As Object
    Public Ko2 As Object
    Public Werkzeugvariable As Object
    Public Werkzeugwahlansicht As Object
    Public Formularwahl As Object

    ''' <summary>
    ''' Boolean flags start as False, and the Double counters and coordinates start at 0, until some
    ''' code sets them.
    ''' </summary>
    Public BlockBohrungVe As Boolean
    Public BlockBohrungHo As Boolean
    Public BlockTaschenVe As Boolean
    Public BlockFraesBe As Boolean
    Public BlockTaschenHo As Boolean
    Public BlocktaschenFr As Boolean
    Public BlockPolygon As Boolean
    Public BlockBandAuszug As Boolean
    Public BlockSaege As Boolean
    Public BlockGrafik As Boolean
    Public Beschlag_Komponente_einbetten As Boolean
    Public Bohrzaehler As Double
    Public Taschenzaehler As Double
    Public Fraeszaehler As Double
    Public BohrHoZaehler As Double
    Public PolygonzugZaehler As Double
    Public SaegeZaehler As Double
    Public TaschenHoZaehler As Double
    Public TaschenFrZaehler As Double
    Public BandAuszugZaehler As Double
    Public GK_Unten As Double
    Public GK_Oben As Double
    Public GK_Vorne As Double
    Public GK_Hinten As Double
    Public xx As Double
    Public yy As Double
    Public zz As Double
    Public Passwortnummer As Object
End Module
