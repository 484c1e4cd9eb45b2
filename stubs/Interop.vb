' Stand-in for AutoCAD's Interop type library: the application object, with none of its members.
Namespace Autodesk.AutoCAD.Interop

    Public Interface AcadApplication
    End Interface

    Public Class AcadApplicationClass
        Implements AcadApplication
    End Class

End Namespace
