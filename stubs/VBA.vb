' Stand-in for AutoCAD's VBA type library: the Global object, with none of its members.
Namespace VBA

    Public Interface [Global]
    End Interface

    Public Class GlobalClass
        Implements [Global]
    End Class

End Namespace
