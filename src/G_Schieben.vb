Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common

Public Class G_Schieben
    Public ReadOnly Property ThisDrawing() As AcadDocument
        Get
            Return Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The sss command reads these values, so they must be set before it is sent. An empty
        ' field counts as 0.
        xx = Zahl(SchiebenX.Text)
        yy = Zahl(SchiebenY.Text)
        zz = Zahl(SchiebenZ.Text)
        ' Hide first so the topmost dialog does not cover the drawing while objects are selected.
        Me.Hide()
        ' Chr(13) ends the command name like pressing Enter.
        ThisDrawing.SendCommand("sss" & Chr(13))
    End Sub

    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Session commands run outside the document context, so the document must be locked before
    ''' anything is written.
    ''' </summary>
    <CommandMethod("sss", CommandFlags.Session)> Public Sub schieben()

        ' Zugriff auf das Dokument und die Datenbank 
        Dim doc As Document = Core.Application.DocumentManager.MdiActiveDocument
        Dim lockDoc As DocumentLock = Nothing
        Dim ts As Transaction = Nothing

        Try
            ' Definieren des Verschiebungsvektors aus den eingegebenen Werten
            Dim vec As New Vector3d(xx, yy, zz)

            ' Anfordern des Benutzers, den Auswahlsatz eingeben zu lassen

            Dim res = doc.Editor.GetSelection()

            ' A cancelled or empty selection moves nothing.
            If res.Status = PromptStatus.OK AndAlso res.Value.Count > 0 Then
                ' Definieren der Transformation auf der Grundlage des 
                ' zuvor definierten Verschiebungsvektors
                Dim mat As Matrix3d = Matrix3d.Displacement(vec)

                ' Sperren des Dokuments und Einleiten der Transaktion

                lockDoc = doc.LockDocument()
                ts = doc.TransactionManager.StartTransaction()
                Dim id As ObjectId
                For Each id In res.Value.GetObjectIds()
                    Dim enti As Entity = _
                        ts.GetObject(id, OpenMode.ForWrite)
                    enti.TransformBy(mat)
                Next
                ' Without Commit, disposing the transaction discards every move.
                ts.Commit()
            Else
                MsgBox("Keine Objekt(e) gewählt")
            End If
        Catch ex As System.Exception
            ' Abfangen und Ausgeben etwaiger Fehler 
            MsgBox("Fehler aufgetreten: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)

        Finally
            ' The transaction is disposed before the lock is released.
            If ts IsNot Nothing Then
                ts.Dispose()
                ts = Nothing
            End If
            If lockDoc IsNot Nothing Then
                lockDoc.Dispose()
                lockDoc = Nothing
            End If
        End Try
    End Sub
End Class
