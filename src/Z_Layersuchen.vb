' Reports, for the active AutoCAD drawing, whether a named layer or block exists and has at least
' one object on it. Each public check first looks the name up in the layer or block table inside a
' transaction, then selects all entities through a DXF filter. The result is 1 when both steps
' succeed and 0 otherwise.
Imports System
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Geometry

Module Z_Layersuchen


    Public Function LayerAbfrage(ByVal LayerName As String)

        Dim LaObjs As SelectionSet

        Dim doc As Autodesk.AutoCAD.ApplicationServices.Document = Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument
        Dim db As Database = doc.Database

        Using Tr As Autodesk.AutoCAD.DatabaseServices.Transaction = db.TransactionManager.StartTransaction()

            ' The transaction is only read from and is disposed without Commit at End Using, so
            ' the drawing is not changed.
            Dim Lt As LayerTable = DirectCast(Tr.GetObject(db.LayerTableId, OpenMode.ForRead), LayerTable)

            If Not Lt.Has(LayerName) Then

                LayerAbfrage = 0

            Else

                ' A layer that is in the table but has no objects on it still yields 0, because
                ' the selection then returns Nothing.
                LaObjs = getObjectsOnLayer(doc.Editor, Nothing, LayerName)
                If LaObjs IsNot Nothing Then
                    LayerAbfrage = 1
                Else
                    LayerAbfrage = 0
                End If

            End If

        End Using

    End Function
    Public Function Blockabfrage(ByVal strBlockName As String)

        Dim LaObjs As SelectionSet

        Dim doc As Autodesk.AutoCAD.ApplicationServices.Document = Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument
        Dim db As Database = doc.Database

        Using Tr As Autodesk.AutoCAD.DatabaseServices.Transaction = db.TransactionManager.StartTransaction()

            Dim Bt As BlockTable = DirectCast(Tr.GetObject(db.BlockTableId, OpenMode.ForRead), BlockTable)

            ' The block table also lists blocks that are defined but never inserted, and those
            ' pass this check; the selection below then decides the result.
            If Not Bt.Has(strBlockName) Then

                Blockabfrage = 0

            Else

                LaObjs = getObjectsOnBlock(doc.Editor, Nothing, strBlockName)
                If LaObjs IsNot Nothing Then
                    Blockabfrage = 1
                Else
                    Blockabfrage = 0
                End If

            End If

        End Using

    End Function

    Private Function getObjectsOnLayer(ByRef Ed As Editor, ByVal TrAct As Transaction, ByVal LayerName As String) As SelectionSet
        Dim selectedObjects As SelectionSet = Nothing
        ' DXF group code 8 is the layer name, so SelectAll gathers every entity on that layer.
        Dim dxfLayer As New TypedValue(8, LayerName)
        Dim filterType As SelectionFilter = New SelectionFilter(New TypedValue() {dxfLayer})
        Try
            Dim result As PromptSelectionResult = Ed.SelectAll(filterType)
            ' Any status other than OK, such as an empty selection, leaves the result Nothing, and
            ' so does any exception; the callers map that to 0.
            If result.Status = PromptStatus.OK Then
                selectedObjects = result.Value
            End If
        Catch ex As System.Exception
            selectedObjects = Nothing
        End Try
        Return selectedObjects
    End Function
    Private Function getObjectsOnBlock(ByRef Ed As Editor, ByVal TrAct As Transaction, ByVal BlockName As String) As SelectionSet
        Dim selectedObjects As SelectionSet = Nothing
        ' Group code 2 holds the block name of block references, so only inserts of that block
        ' match.
        Dim dxfBlock As New TypedValue(2, BlockName)
        Dim filterType As SelectionFilter = New SelectionFilter(New TypedValue() {dxfBlock})
        Try
            Dim result As PromptSelectionResult = Ed.SelectAll(filterType)
            If result.Status = PromptStatus.OK Then
                selectedObjects = result.Value
            End If
        Catch ex As System.Exception
            selectedObjects = Nothing
        End Try
        Return selectedObjects
    End Function

End Module
