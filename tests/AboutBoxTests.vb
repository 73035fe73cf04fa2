<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class AboutBoxTests

    ''' <summary>
    ''' Opens the About box with the main form's About button, as a user would, and returns the
    ''' title and body it showed.
    ''' </summary>
    Private Shared Function OpenAbout(caption As String) As String()
        ' Clearing the default instance makes My.Forms build a fresh About box on the next access,
        ' so an earlier run leaves no state behind.
        Global.Ninebot.My.Forms.AboutBox = Nothing
        Dim main = Global.Ninebot.My.Forms.Form1
        main.Show()
        main.ButtonLanguage.Text = caption
        ' This is the same default instance the About button's handler shows, so a handler
        ' attached here fires on the dialog the click opens.
        Dim about = Global.Ninebot.My.Forms.AboutBox
        Dim seen As String() = Nothing
        Dim onShown As EventHandler = Sub(sender, e)
                                          seen = {about.Text, about.txtAbout.Text}
                                          ' Closing from Shown ends the modal ShowDialog, so
                                          ' PerformClick returns instead of blocking the test.
                                          about.Close()
                                      End Sub
        AddHandler about.Shown, onShown
        main.ButtonAbout.PerformClick()
        RemoveHandler about.Shown, onShown
        Return seen
    End Function

    <Theory>
    <InlineData("RU", "About Ninebot", "This program allows you to change the firmware")>
    <InlineData("EN", "О программе Ninebot", "Данная програма позволяет менять прошивки")>
    <InlineData("DE", "AboutBox", "")>
    Public Sub TextFollowsTheLanguageButton(caption As String, title As String, body As String)
        Dim seen = OpenAbout(caption)
        Assert.Equal(title, seen(0))
        ' An empty expected body matches any text, so the DE row checks only the title.
        Assert.StartsWith(body, seen(1))
    End Sub

End Class
