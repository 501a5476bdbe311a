Public Class Ende

    ''' <summary>
    ''' Ja closes the main window, which ends the program. Nein only closes this dialog
    ''' through its DialogResult.
    ''' </summary>
    Private Sub JaButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JaButton.Click
        Application.Exit()
    End Sub

End Class
