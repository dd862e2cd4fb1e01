''' <summary>
''' Copies the typed text into Form1's description label on OK, while Cancel closes without changing
''' that label.
''' </summary>
Public Class FormDescription

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Form1.LabelDescription.Text = TextBoxDescription.Text
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
