' Stand-in for AutoCAD: command registration, and the command table that runs a plug-in's commands.
Imports System.Reflection

Namespace Autodesk.AutoCAD.Runtime

    Public Enum CommandFlags
        Modal = 0
        Session = 1
    End Enum

    <AttributeUsage(AttributeTargets.Method)>
    Public NotInheritable Class CommandMethodAttribute
        Inherits Attribute
        Public ReadOnly Property GlobalName As String
        Public Sub New(globalName As String)
            Me.GlobalName = globalName
        End Sub
        ''' <summary>The flags make no difference in the stand-in.</summary>
        Public Sub New(globalName As String, flags As CommandFlags)
            Me.New(globalName)
        End Sub
    End Class

    ''' <summary>
    ''' The commands of every loaded assembly that carries CommandMethod, by global name in any case,
    ''' each run on one instance of its class, as AutoCAD does after NETLOAD.
    ''' </summary>
    Public NotInheritable Class CommandTable
        Private Shared ReadOnly Instances As New Dictionary(Of Type, Object)

        Public Shared Function Find(name As String) As MethodInfo
            For Each asm In AppDomain.CurrentDomain.GetAssemblies()
                If asm.IsDynamic OrElse Not asm.GetReferencedAssemblies().Any(Function(r) r.Name = GetType(CommandTable).Assembly.GetName().Name) Then Continue For
                For Each t In asm.GetTypes()
                    For Each m In t.GetMethods()
                        Dim a = m.GetCustomAttribute(Of CommandMethodAttribute)()
                        If a IsNot Nothing AndAlso String.Equals(a.GlobalName, name, StringComparison.OrdinalIgnoreCase) Then Return m
                    Next
                Next
            Next
            Return Nothing
        End Function

        ''' <summary>Runs the command and returns True, or returns False when no plug-in has it.</summary>
        Public Shared Function Run(name As String) As Boolean
            Dim m = Find(name)
            If m Is Nothing Then Return False
            Dim target As Object = Nothing
            If Not m.IsStatic AndAlso Not Instances.TryGetValue(m.DeclaringType, target) Then
                target = Activator.CreateInstance(m.DeclaringType)
                Instances(m.DeclaringType) = target
            End If
            Try
                m.Invoke(target, Nothing)
            Catch ex As TargetInvocationException
                Throw ex.InnerException
            End Try
            Return True
        End Function
    End Class

End Namespace
