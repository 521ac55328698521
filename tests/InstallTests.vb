Imports Microsoft.Win32

''' <summary>
''' Runs the wizard from step 2 through download and installation to step 7 and the finish button,
''' checking the files left in the install folder, the registry keys the installers write and the
''' status the wizard shows.
''' </summary>
Public Class InstallTests
    Inherits TestPruvodce

    'Projde průvodce od kroku 2 až ke stisku tlačítka pro stažení a instalaci.
    Private Function Nainstaluj(ByVal Pruvodce As Hlavni) As String
        ' NaKroku3 starts the server and answers the connection test, nextCheck leads to step 4,
        ' and nextDownload downloads and installs; CestaKInstalaci is returned so the test
        ' inspects the folder actually used.
        NaKroku3(Pruvodce)
        Pruvodce.nextCheck.PerformClick()
        Pruvodce.nextDownload.PerformClick()
        Return Pruvodce.CestaKInstalaci
    End Function

    <Fact>
    Public Sub FullInstallDownloadsInstallsChecksAndFinishes()
        Dim Pruvodce As Hlavni = NaKroku2()
        Dim Slozka As String = Nainstaluj(Pruvodce)
        Assert.Equal(7, Pruvodce.CisloProgresiku)
        ' Each downloaded installer is expected here alongside the program, data file and library
        ' that the package and library installers write into their working directory, so they must
        ' run with the install folder as that directory.
        For Each Soubor As String In {"pdf.exe", "ie9.exe", "mssql-x64.exe", "EviNor_full.exe", "uninstall.exe", "dll.exe", "EviNor.exe", "EviNor.dat", "EviNor.dll"}
            Assert.True(File.Exists(Path.Combine(Slozka, Soubor)), Soubor)
        Next
        ' OpenSubKey must find each key here, and OtevriPruvodce deleted them all first, so the
        ' installers run in this test must have written them.
        For Each Klic As String In Klice
            Assert.NotNull(Registry.LocalMachine.OpenSubKey(Klic))
        Next
        Assert.Equal(100, Pruvodce.prgDownSQL.Value)
        Assert.Equal("Installation finished", Pruvodce.lblInstallSQL.Text)
        For Each Obrazek As PictureBox In {Pruvodce.imgPDFok, Pruvodce.imgIEok, Pruvodce.imgSQLok, Pruvodce.imgProgramOK}
            Assert.True(Obrazek.Visible, Obrazek.Name)
        Next
        Assert.True(Pruvodce.lblError.Visible)

        'Dokončení bez zaškrtnutých voleb jen ukončí průvodce
        Pruvodce.buttonFinish.PerformClick()
        Assert.True(Pruvodce.IsDisposed)
        ' The log must end with the closing line, so nothing is logged after finishing; with the
        ' run option unchecked no program is started.
        Assert.EndsWith("Instalace ukončena" & Environment.NewLine, Log())
        Assert.False(File.Exists(Path.Combine(Slozka, "spusteno.txt")))
    End Sub

    <Fact>
    Public Sub RestrictedInstallSkipsSqlServerAndFinishStartsProgram()
        ' Only the Internet Explorer key is registered before opening, so the wizard treats that
        ' component as present: no ie9.exe is downloaded and its label reads Installed.
        Dim Pruvodce As Hlavni = OtevriPruvodce(, Klice(1))
        Pruvodce.nextWelcome.PerformClick()
        Pruvodce.radOmez.Checked = True
        Pruvodce.txtPatch.Text = Path.Combine(NovaSlozka(), "EviNor32")
        Dim Slozka As String = Nainstaluj(Pruvodce)
        Assert.Equal(7, Pruvodce.CisloProgresiku)
        Assert.True(File.Exists(Path.Combine(Slozka, "EviStart.exe")))
        Assert.False(File.Exists(Path.Combine(Slozka, "EviNor.exe")))
        Assert.False(File.Exists(Path.Combine(Slozka, "ie9.exe")))
        ' The restricted install takes no SQL Server: no installer file, no registry key, and its
        ' panel on the finish step stays hidden.
        Assert.Empty(Directory.GetFiles(Slozka, "mssql*"))
        Assert.Null(Registry.LocalMachine.OpenSubKey(Klice(2)))
        Assert.Equal("Installed", Pruvodce.lblInstallIE.Text)
        Assert.False(Pruvodce.panelFSQL.Visible)
        Assert.True(Pruvodce.imgProgramOK.Visible)
        Assert.False(Pruvodce.lblError.Visible)

        ' With the run option checked, finishing starts the installed program in its own process,
        ' which appends to spusteno.txt next to itself; the test polls up to 100 times at 100 ms,
        ' about ten seconds.
        Pruvodce.chkFPortex.Checked = True
        Pruvodce.buttonFinish.PerformClick()
        Assert.True(Pruvodce.IsDisposed)
        Dim Spusteno As String = Path.Combine(Slozka, "spusteno.txt")
        For Pokus As Integer = 1 To 100
            If File.Exists(Spusteno) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The exact content shows that only the restricted program started, and just once.
        Assert.Equal("EviStart started" & Environment.NewLine, File.ReadAllText(Spusteno))
    End Sub

    <Fact>
    Public Sub FolderOrDownloadErrorKeepsStep4()
        Dim Pruvodce As Hlavni = NaKroku2()
        NaKroku3(Pruvodce)
        Pruvodce.nextCheck.PerformClick()
        ' A plain file used as the parent makes the install folder impossible to create, so the
        ' wizard logs ErrorFolder and stays on step 4.
        Dim Soubor As String = Path.Combine(NovaSlozka(), "soubor")
        File.WriteAllText(Soubor, "")
        Dim Slozka As String = Pruvodce.CestaKInstalaci
        Pruvodce.CestaKInstalaci = Path.Combine(Soubor, "EviNor32")
        Odpovidej("OK")
        Pruvodce.nextDownload.PerformClick()
        Assert.Equal(4, Pruvodce.CisloProgresiku)
        Assert.Contains(Pruvodce.ErrorFolder, Log())

        ' With the folder restored, stopping the server makes the download fail: ChybaPriStahovani
        ' is logged, step 4 is kept and the first component's Downloaded label stays hidden.
        Pruvodce.CestaKInstalaci = Slozka
        ZastavServer()
        Odpovidej("OK")
        Pruvodce.nextDownload.PerformClick()
        Assert.Equal(4, Pruvodce.CisloProgresiku)
        Assert.Contains(Pruvodce.ChybaPriStahovani, Log())
        Assert.False(Pruvodce.lblStazenoPDF.Visible)
    End Sub
End Class
