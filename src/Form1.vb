''' <summary>
''' The main window: the language toggle and the button that opens the About box.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The caption names the language the button would switch to, so it swaps between "EN" and "RU".
    ''' </summary>
    Private Sub ButtonLanguage_Click(sender As Object, e As EventArgs) Handles ButtonLanguage.Click
        If ButtonLanguage.Text = "EN" Then
            ButtonLanguage.Text = "RU"
        Else
            ButtonLanguage.Text = "EN"
        End If
    End Sub

    Private Sub ButtonAbout_Click(sender As Object, e As EventArgs) Handles ButtonAbout.Click
        AboutBox.ShowDialog(Me)
    End Sub

End Class
