Public Class Form1Tests

    <Fact>
    Public Sub Button7SwapsTheLanguageCaption()
        Global.Ninebot.My.Forms.Form1 = Nothing
        Dim main = Global.Ninebot.My.Forms.Form1
        main.Show()
        Assert.Equal("EN", main.Button7.Text)
        main.Button7.PerformClick()
        Assert.Equal("RU", main.Button7.Text)
        main.Button7.PerformClick()
        Assert.Equal("EN", main.Button7.Text)
    End Sub

End Class
