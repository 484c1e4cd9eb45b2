' Stand-in for AutoCAD: the host program. It loads the plug-in assembly, as NETLOAD does, runs the
' commands named after it, then runs the message loop so that modeless dialogs stay up.
Imports System.Reflection
Imports System.Windows.Forms
Imports Autodesk.AutoCAD.Runtime

Namespace Autodesk.AutoCAD.ApplicationServices

    Public Module Host

        <STAThread>
        Public Sub Main(args As String())
            Dim plugIn As Assembly = Assembly.LoadFrom(args(0))
            For Each command As String In args.Skip(1)
                For Each method As MethodInfo In plugIn.GetTypes().SelectMany(Function(t) t.GetMethods())
                    Dim attribute = method.GetCustomAttribute(Of CommandMethodAttribute)()
                    If attribute IsNot Nothing AndAlso String.Equals(attribute.GlobalName, command, StringComparison.OrdinalIgnoreCase) Then
                        method.Invoke(Activator.CreateInstance(method.DeclaringType), Nothing)
                    End If
                Next
            Next
            Application.Run()
        End Sub

    End Module

End Namespace
