Public Class Ende

    ''' <summary>
    ''' Ja ends the program: Application.Exit closes every window, the main window too, and ends
    ''' the message loop. Nein only closes this dialog, through its DialogResult.
    ''' </summary>
    Private Sub JaButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JaButton.Click
        Application.Exit()
    End Sub

End Class
