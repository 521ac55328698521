''' <summary>
''' Checks the wizard's first two steps and the checks run when leaving step 2. Opening shows only
''' the welcome panel, sizes the window to the left menu plus that panel, and detects each component
''' from its registry key, logging the result. Next and back swap panels in place and recolour the
''' left menu entries, and the radio buttons set FullInstall. NextMethodTests press nextMethod under
''' given Windows names and service packs, with modal dialogs answered by Odpovidej, and check that
''' the wizard stays on step 2, which SQL Server link it picks and when an existing install folder
''' is removed.
''' </summary>
Public Class StartTests
    Inherits TestPruvodce

    <Fact>
    Public Sub StartOpensWelcomeStepAndFindsRegisteredComponent()
        ' Klice(2) is the SQL Server key, so only MameSQL may come out true.
        Dim Pruvodce As Hlavni = OtevriPruvodce(, Klice(2))

        Assert.Equal(1, Pruvodce.CisloProgresiku)
        Assert.True(Pruvodce.panelWelcome.Visible)
        Assert.False(Pruvodce.panelMethod.Visible)
        ' The client area must be as wide as the left menu plus the welcome panel and as tall as
        ' the top panel plus the welcome panel.
        Assert.Equal(New Size(Pruvodce.panelLeft.Width + Pruvodce.panelWelcome.Width, Pruvodce.Panel1.Height + Pruvodce.panelWelcome.Height), Pruvodce.ClientSize)
        Assert.Equal("WELCOME", Pruvodce.lblMenuProgress.Text)
        Assert.True(Pruvodce.MameSQL)
        Assert.False(Pruvodce.MamePDF)
        Assert.False(Pruvodce.MameIE)
        Assert.Contains("MSSQL Server: True", Log())
    End Sub

    <Fact>
    Public Sub NextAndBackMoveBetweenStepsWithLeftMenu()
        Dim Pruvodce As Hlavni = OtevriPruvodce()
        Pruvodce.nextWelcome.PerformClick()
        Assert.Equal(2, Pruvodce.CisloProgresiku)
        Assert.True(Pruvodce.panelMethod.Visible)
        Assert.False(Pruvodce.panelWelcome.Visible)
        Assert.Equal(Pruvodce.panelWelcome.Location, Pruvodce.panelMethod.Location)
        Assert.Equal("INSTALLATION TYPE", Pruvodce.lblMenuProgress.Text)
        ' The current step's menu entry gets a colour of its own, while the other entries share
        ' one colour, whether already passed or still ahead.
        Assert.NotEqual(Pruvodce.pnlWelcome.BackColor, Pruvodce.pnlZpusob.BackColor)
        Assert.Equal(Pruvodce.pnlWelcome.BackColor, Pruvodce.pnlReq.BackColor)

        Pruvodce.backMethod.PerformClick()
        Assert.Equal(1, Pruvodce.CisloProgresiku)
        Assert.True(Pruvodce.panelWelcome.Visible)
        Assert.NotEqual(Pruvodce.pnlWelcome.BackColor, Pruvodce.pnlZpusob.BackColor)
        Assert.Equal(Pruvodce.pnlZpusob.BackColor, Pruvodce.pnlReq.BackColor)
    End Sub

    <Fact>
    Public Sub RadioButtonsChooseFullOrRestrictedInstall()
        Dim Pruvodce As Hlavni = OtevriPruvodce()
        Assert.True(Pruvodce.FullInstall)
        Pruvodce.radOmez.Checked = True
        Assert.False(Pruvodce.FullInstall)
    End Sub
End Class

Public Class NextMethodTests
    Inherits TestPruvodce

    <Theory>
    <InlineData("Microsoft Windows Vista Business")>
    <InlineData("Microsoft Windows Server 2008 Standard")>
    <InlineData("Microsoft Windows Server 2003 Standard Edition")>
    Public Sub ServicePack1WithoutSqlServerStaysOnStep2(ByVal Windows As String)
        ' With Service Pack 1 and no SQL Server registered, these systems are refused: the warning
        ' gets OK and the following dialog Zrušit, the existing folder survives and
        ' ChybovaHlaska_ServicePack2 is logged.
        Dim Pruvodce As Hlavni = NaKroku2(Windows, "Service Pack 1")
        Directory.CreateDirectory(Pruvodce.txtPatch.Text)
        Odpovidej("OK", "Zrušit")
        Pruvodce.nextMethod.PerformClick()
        Assert.Equal(2, Pruvodce.CisloProgresiku)
        Assert.True(Directory.Exists(Pruvodce.txtPatch.Text))
        Assert.Contains(Pruvodce.ChybovaHlaska_ServicePack2, Log())
    End Sub

    <Fact>
    Public Sub XpNeedsServicePack3AndTakes32BitSql()
        ' XP with Service Pack 2 is refused before any SQL Server link is chosen, so
        ' AktivniLinkMSSQL stays Nothing.
        Dim Pruvodce As Hlavni = NaKroku2("Microsoft Windows XP Professional", "Service Pack 2")
        Odpovidej("OK")
        Pruvodce.nextMethod.PerformClick()
        Assert.Equal(2, Pruvodce.CisloProgresiku)
        Assert.Null(Pruvodce.AktivniLinkMSSQL)

        ' With Service Pack 3 the x86 link is chosen even though Architektura is 64, and
        ' cancelling the connection dialog keeps step 2.
        Pruvodce.ServicePack = "Service Pack 3"
        Pruvodce.Architektura = 64
        Odpovidej("Zrušit")
        Pruvodce.nextMethod.PerformClick()
        Assert.Equal(Pruvodce.LinkMSSQL86, Pruvodce.AktivniLinkMSSQL)
        Assert.Equal(2, Pruvodce.CisloProgresiku)
    End Sub

    <Fact>
    Public Sub ExistingInstallFolderIsDeletedBeforeConnectionTest()
        Dim Pruvodce As Hlavni = NaKroku2("Microsoft Windows 7 Professional", "")
        'Složka bez dřívější instalace zůstane i s cizími soubory
        Directory.CreateDirectory(Pruvodce.txtPatch.Text)
        File.WriteAllText(Path.Combine(Pruvodce.txtPatch.Text, "dopis.txt"), "")
        Odpovidej("Zrušit")
        Pruvodce.nextMethod.PerformClick()
        Assert.True(File.Exists(Path.Combine(Pruvodce.txtPatch.Text, "dopis.txt")))

        ' Once the folder holds the program file of an earlier install, the whole folder is
        ' deleted before the connection test, which is then cancelled.
        File.WriteAllText(Path.Combine(Pruvodce.txtPatch.Text, "EviNor.exe"), "old")
        Odpovidej("Zrušit")
        Pruvodce.nextMethod.PerformClick()
        Assert.False(Directory.Exists(Pruvodce.txtPatch.Text))
        Assert.Equal(2, Pruvodce.CisloProgresiku)
    End Sub
End Class
