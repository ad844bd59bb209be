' Stand-in for AutoCAD: the editor's selections over the in-memory drawing.
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Interop.Common

Namespace Autodesk.AutoCAD.EditorInput

    Public Enum PromptStatus
        [Error] = -5001
        Cancel = -5002
        OK = 5100
    End Enum

    Public Class SelectionFilter
        Friend ReadOnly Values As TypedValue()
        Public Sub New(value As TypedValue())
            Values = value
        End Sub
        Friend Function Passes(entity As AcadEntity) As Boolean
            ' Only group codes 0, 8 and 2 are tested in this stub, and every other entry passes.
            ' Conditional operators (group -4) therefore have no effect, unlike AutoCAD, which
            ' applies them.
            Return Values.All(Function(v) CommandLine.Matches(entity, v.TypeCode, v.Value))
        End Function
    End Class

    Public Class SelectionSet
        Private ReadOnly Ids As ObjectId()
        Friend Sub New(entities As IEnumerable(Of AcadEntity))
            Ids = entities.Select(Function(e) e.Id).ToArray()
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return Ids.Length
            End Get
        End Property
        Public Function GetObjectIds() As ObjectId()
            Return Ids
        End Function
    End Class

    Public Class PromptSelectionResult
        Public ReadOnly Property Status As PromptStatus
        Public ReadOnly Property Value As SelectionSet
        Friend Sub New(status As PromptStatus, value As SelectionSet)
            Me.Status = status
            Me.Value = value
        End Sub
    End Class

    Public Class Editor
        Private ReadOnly Db As Database
        Friend Sub New(db As Database)
            Me.Db = db
        End Sub

        Public Function GetSelection() As PromptSelectionResult
            Return GetSelection(New SelectionFilter({}))
        End Function

        ''' <summary>The objects are picked by their handles; an empty line cancels.</summary>
        Public Function GetSelection(filter As SelectionFilter) As PromptSelectionResult
            Dim line = CommandLine.AskOptional("Objekte wählen (Referenzen):")
            If line Is Nothing Then Return New PromptSelectionResult(PromptStatus.Cancel, Nothing)
            Return Result(CommandLine.PickHandles(line).Where(AddressOf filter.Passes))
        End Function

        Public Function SelectAll(filter As SelectionFilter) As PromptSelectionResult
            Return Result(Db.ModelSpace.Items.Where(AddressOf filter.Passes))
        End Function

        ''' <summary>OK only when something was found, as in AutoCAD.</summary>
        Private Shared Function Result(found As IEnumerable(Of AcadEntity)) As PromptSelectionResult
            If Not found.Any() Then Return New PromptSelectionResult(PromptStatus.Error, Nothing)
            Return New PromptSelectionResult(PromptStatus.OK, New SelectionSet(found))
        End Function
    End Class

End Namespace
