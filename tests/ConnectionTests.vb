''' <summary>
''' Drives the wizard from step 2 through the connection-test dialog against the stub download
''' server, checking the step number and the proxy fields it hands back, then the sizes step 4
''' shows. Each test inherits TestPruvodce, so its Dispose closes the wizard, stops the server and
''' clears the registry keys.
''' </summary>
Public Class ConnectionTests
    Inherits TestPruvodce

    <Fact>
    Public Sub ConnectionTestLeadsToStep3WithAndWithoutProxy()
        Dim Pruvodce As Hlavni = NaKroku2()
        NaKroku3(Pruvodce)
        Assert.Equal(3, Pruvodce.CisloProgresiku)
        Assert.False(Pruvodce.MameProxy)

        Pruvodce.backCheck.PerformClick()
        Pruvodce.chkProxy.Checked = True
        ' The default instance is the one the wizard shows, so fields filled here are what
        ' OK_Button_Click reads.
        Dim Dialog As testconnect = Global.InstallEviNor.My.MyProject.Forms.testconnect
        Dialog.txtProxyServer.Text = "127.0.0.1:" & Port
        Dialog.txtProxyJmeno.Text = "uzivatel"
        NaKroku3(Pruvodce)
        Assert.Equal(3, Pruvodce.CisloProgresiku)
        Assert.True(Pruvodce.MameProxy)
        Assert.Equal("127.0.0.1:" & Port, Pruvodce.ProxyServer)
        Assert.Equal("uzivatel", Pruvodce.ProxyJmeno)
    End Sub

    <Fact>
    Public Sub ServerDownOrWrongProxyKeepsStep2()
        Dim Pruvodce As Hlavni = NaKroku2()
        ZastavServer()
        ' OK runs the test; on failure the dialog sets no DialogResult and stays open, so Zrušit
        ' closes it.
        Odpovidej("Otestovat", "OK", "Zrušit")
        Pruvodce.nextMethod.PerformClick()
        Assert.Equal(2, Pruvodce.CisloProgresiku)

        SpustServer()
        Pruvodce.chkProxy.Checked = True
        Global.InstallEviNor.My.MyProject.Forms.testconnect.txtProxyServer.Text = "127.0.0.1:1"
        Odpovidej("Otestovat", "OK", "Zrušit")
        Pruvodce.nextMethod.PerformClick()
        Assert.Equal(2, Pruvodce.CisloProgresiku)
        Assert.Contains(Pruvodce.NoConnect, Log())
    End Sub

    <Fact>
    Public Sub Step4ShowsSizesOfServerFiles()
        Dim Velky As String = Path.Combine(Stubs, "www/installer/ie/velky.exe")
        ' 2,345,678 bytes / 1,000,000 = 2.345678, which rounds to 2.35 MB.
        File.WriteAllBytes(Velky, New Byte(2345677) {})
        Try
            Dim Pruvodce As Hlavni = NaKroku2()
            NaKroku3(Pruvodce)
            Pruvodce.LinkInternetExplorer = "http://downloads.example/installer/ie/velky.exe"
            ' The server answers 404 for this missing file, so its size shows as 0 MB.
            Pruvodce.LinkPDF = "http://downloads.example/installer/acrobat/chybi.exe"
            Pruvodce.nextCheck.PerformClick()
            Assert.Equal(4, Pruvodce.CisloProgresiku)
            Assert.Equal(2.35 & " MB", Pruvodce.lblSizeIE.Text)
            Assert.Equal("0 MB", Pruvodce.lblSizePDF.Text)
            Assert.Equal(Math.Round(New FileInfo(Path.Combine(Stubs, "www/installer/EviNor/EviNor_full.exe")).Length / 1000000, 2) & " MB", Pruvodce.lblSizeProgram.Text)
        Finally
            File.Delete(Velky)
        End Try
    End Sub
End Class
