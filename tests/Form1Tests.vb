''' <summary>
''' Recreates the main form's default instance, then checks that its language caption starts at EN
''' and goes to RU and back to EN over two clicks.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub LanguageButtonSwapsItsCaption()
        Global.Ninebot.My.Forms.Form1 = Nothing
        Dim main = Global.Ninebot.My.Forms.Form1
        main.Show()
        Assert.Equal("EN", main.ButtonLanguage.Text)
        main.ButtonLanguage.PerformClick()
        Assert.Equal("RU", main.ButtonLanguage.Text)
        main.ButtonLanguage.PerformClick()
        Assert.Equal("EN", main.ButtonLanguage.Text)
    End Sub

End Class
