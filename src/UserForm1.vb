Friend Class UserForm1
    Private Sub CommandButton1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton1.Click
        ' Hides without disposing; every command run builds a new form.
        Me.Hide()
    End Sub
End Class
