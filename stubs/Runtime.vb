' Stand-in for AutoCAD: the attribute that marks a plug-in method as a command.
Namespace Autodesk.AutoCAD.Runtime

    <AttributeUsage(AttributeTargets.Method)>
    Public Class CommandMethodAttribute
        Inherits Attribute

        Public ReadOnly Property GlobalName As String

        Public Sub New(globalName As String)
            Me.GlobalName = globalName
        End Sub

    End Class

End Namespace
