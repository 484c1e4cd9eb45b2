' Registers the AutoCAD command myRoutine, which opens a new UserForm1 showing a fixed message.
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports System.Windows.Forms

Public Class ThisDrawing

    <CommandMethod("myRoutine")> _
    Public Sub myRoutine()
       Dim myVar As New UserForm1
       myVar.Label1.Text = "my message here"
       ' Show is modeless, so the command returns while the form stays open.
       myVar.Show()
    End Sub

End Class
