''' <summary>
''' Holds one planar point, its easting and northing as doubles.
''' </summary>
Public Structure Punkttyp
    Public Rechtswert As Double
    ' .x
    Public Hochwert As Double
    ' .y
End Structure
