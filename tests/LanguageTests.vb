''' <summary>
''' Switches the wizard's texts between Czech and English through the flag panels, which Klikni
''' clicks because they are not buttons, and checks PouzivanyJazyk and the texts on the current step
''' and on later ones. Going back after switching shows the welcome message of the new language. The
''' starting language follows the culture code handed to the wizard: "ces" gives Czech, while "deu"
''' gives the English heading.
''' </summary>
Public Class LanguageTests
    Inherits TestPruvodce

    <Fact>
    Public Sub FlagsSwitchTextsBothWays()
        Dim Pruvodce As Hlavni = OtevriPruvodce()
        Klikni(Pruvodce.NastavCZ)
        Assert.Equal("CZ", Pruvodce.PouzivanyJazyk)
        Assert.Equal("VÍTEJTE", Pruvodce.lblMenuProgress.Text)
        Assert.Equal("DALŠÍ", Pruvodce.nextWelcome.Text)
        Assert.Equal("ZPŮSOB INSTALACE", Pruvodce.lblZpusobInstalace.Text)
        Assert.True(Pruvodce.WelcomeMessageCZ.Visible)
        Assert.False(Pruvodce.WelcomeMessageEN.Visible)

        Pruvodce.nextWelcome.PerformClick()
        Klikni(Pruvodce.NastavEN)
        Assert.Equal("EN", Pruvodce.PouzivanyJazyk)
        Assert.Equal("INSTALLATION TYPE", Pruvodce.lblMenuProgress.Text)
        Assert.Equal("BACK", Pruvodce.backMethod.Text)
        Assert.Equal("Downloaded", Pruvodce.lblStazenoPDF.Text)
        Assert.Equal("Run EviNor", Pruvodce.chkFPortex.Text)
        Pruvodce.backMethod.PerformClick()
        Assert.False(Pruvodce.WelcomeMessageCZ.Visible)
        Assert.True(Pruvodce.WelcomeMessageEN.Visible)
    End Sub

    <Theory>
    <InlineData("ces", "VÍTEJTE")>
    <InlineData("deu", "WELCOME")>
    Public Sub LanguageAtStartFollowsSystemCulture(ByVal KodJazyka As String, ByVal Nadpis As String)
        Dim Pruvodce As Hlavni = OtevriPruvodce(KodJazyka)
        Assert.Equal(Nadpis, Pruvodce.lblMenuProgress.Text)
        Assert.Equal(Nadpis, Pruvodce.lblVitejte.Text)
    End Sub
End Class
