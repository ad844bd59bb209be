''' <summary>
''' Shown by F_Post while Bpp5 converts the drawing.
''' </summary>
Public Class F_Meldung_Warten

End Class
