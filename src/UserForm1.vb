Friend Class UserForm1
    Private Sub CommandButton1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton1.Click
        ' Closing a modeless form hides and disposes it; every command run builds a new form.
        Me.Close()
    End Sub
End Class
