''' <summary>
''' Closes this window as soon as its okButton is clicked.
''' </summary>
Public Class Help

    Private Sub okButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okButton.Click
        Me.Close()
    End Sub

End Class
