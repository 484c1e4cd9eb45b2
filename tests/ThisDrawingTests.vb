Imports System.Reflection
Imports System.Windows.Forms
Imports Autodesk.AutoCAD.Runtime
Imports Xunit

Public Class ThisDrawingTests

    Private Shared Function RunMyRoutine() As Form
        ' Finds the one method whose command attribute is named exactly "myRoutine"; the ?. skips
        ' methods without the attribute, and this match is case-sensitive, unlike the host's.
        Dim command = GetType(ThisDrawing).GetMethods().Single(Function(m) m.GetCustomAttribute(Of CommandMethodAttribute)()?.GlobalName = "myRoutine")
        ' Snapshot of the open forms, so Except can isolate the form this run opens.
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        command.Invoke(New ThisDrawing(), Nothing)
        ' Single fails the test if the run opened no form or more than one.
        Return Application.OpenForms.Cast(Of Form)().Except(before).Single()
    End Function

    <Fact>
    Public Sub MyRoutineOpensANewFormWithTheMessageEachRun()
        ' Running twice checks that each run opens another form.
        For run = 1 To 2
            Dim form = RunMyRoutine()
            Assert.Equal("UserForm1", form.GetType().Name)
            Assert.True(form.Visible)
            Assert.Equal("my message here", form.Controls("Label1").Text)
        Next
    End Sub

    <Fact>
    Public Sub CloseButtonHidesAndDisposesTheForm()
        Dim form = RunMyRoutine()
        CType(form.Controls("CommandButton1"), Button).PerformClick()
        Assert.False(form.Visible)
        Assert.True(form.IsDisposed)
    End Sub

End Class
