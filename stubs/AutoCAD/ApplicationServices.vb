' Stand-in for AutoCAD: the application with its one active document.
Imports System.Runtime.CompilerServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Interop

Namespace Autodesk.AutoCAD.ApplicationServices.Core
    Public Class Application
        Public Shared ReadOnly Property DocumentManager As New DocumentCollection

        ''' <summary>The alert is shown on the command line.</summary>
        Public Shared Sub ShowAlertDialog(message As String)
            Console.Out.WriteLine(message)
        End Sub
    End Class
End Namespace

Namespace Autodesk.AutoCAD.ApplicationServices

    Public Class Application
        Inherits Core.Application
    End Class

    Public Class DocumentCollection
        Public Property MdiActiveDocument As New Document
    End Class

    Public Class Document
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property Editor As Editor
        Friend ReadOnly AcadDocument As AcadDocument

        Public Sub New()
            Editor = New Editor(Database)
            AcadDocument = New AcadDocument(Database)
        End Sub

        Public ReadOnly Property TransactionManager As TransactionManager
            Get
                Return Database.TransactionManager
            End Get
        End Property

        Public Function LockDocument() As DocumentLock
            Return New DocumentLock
        End Function
    End Class

    Public Class DocumentLock
        Implements IDisposable
        ''' <summary>
        ''' Disposing releases nothing in this stub, since LockDocument takes no lock. In AutoCAD,
        ''' disposing the DocumentLock unlocks the document.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Module DocumentExtension
        <Extension>
        Public Function GetAcadDocument(doc As Document) As Object
            Return doc.AcadDocument
        End Function
    End Module

End Namespace
