Imports System.Net
Imports System.IO

Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

#Region "Metody k prvnímu kroku"
    Private Sub nextMethod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextMethod.Click
        'Získá cestu kam chce uživatel program nainstalovat
        CestaKInstalaci = txtPatch.Text
        'Zjistí se informace o operačním systému
        If FullInstall = True Then
            ' InStr returns the match position, so any nonzero result counts as True.
            If InStr(WindowsVersion, "Windows 8") Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)
            ElseIf InStr(WindowsVersion, "Windows 7") Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)
            ElseIf InStr(WindowsVersion, "Windows Vista") Then
                ' Only the exact text "Service Pack 1" blocks the install, and only when SQL
                ' Server is not already present.
                If ServicePack = "Service Pack 1" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack2)
                    MsgBox(ChybovaHlaska_ServicePack2)
                    DesignProgressStep(2)
                    ' Leaving here returns to step 2 before the install folder is touched.
                    Exit Sub
                Else
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If
            ElseIf InStr(WindowsVersion, "Windows XP") Then
                ' Not binds tighter than And, so this reads (ServicePack is not "Service Pack 3")
                ' And (no SQL Server).
                If Not ServicePack = "Service Pack 3" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack3)
                    MsgBox(ChybovaHlaska_ServicePack3)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    'V tomto případě nám nezáleží, jaké PC na architekturu má, protože databázi dáváme vždy 86, z důvodu kompatibility
                    Architektura = 86
                    ' The 32-bit choice on XP applies even when SQL Server is already present.
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If
            ElseIf InStr(WindowsVersion, "Windows Server 2008 R2") Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)
            ElseIf InStr(WindowsVersion, "Windows Server 2008") Then
                If ServicePack = "Service Pack 1" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack2)
                    MsgBox(ChybovaHlaska_ServicePack2)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If
            ElseIf InStr(WindowsVersion, "Windows Server 2012") Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)
            ElseIf InStr(WindowsVersion, "Windows Server 2003") Then
                If ServicePack = "Service Pack 1" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack2)
                    MsgBox(ChybovaHlaska_ServicePack2)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If
            Else
                'Zápis hodnoty do logu, že je neznámá verze operačního systému.
                DetailLog("Neznámá verze operačního systému", WindowsVersion)
            End If
        End If
        ' 32 and 86 both mean 32-bit. This also runs for the restricted install, and any other
        ' value, including 0, selects the 64-bit link.
        If Architektura = 32 Then
            Architektura = 86
        End If
        If Architektura = 86 Then
            AktivniLinkMSSQL = LinkMSSQL86
        Else
            AktivniLinkMSSQL = LinkMSSQL64
        End If

        '================================== Zobrazí vybrané možnosti ==================================
        If FullInstall = True Then
            ' The full install gets a taller group than the restricted one.
            grpCheck.Size = New Size(510, 135)
            DetailLogOnlyText("Zvolená Kompletní instalace")
        Else
            grpCheck.Size = New Size(510, 104)
            DetailLogOnlyText("Zvolená Omezená instalace")
        End If
        If MameIE = True Then
            imgOKIE.Visible = True
        Else
            imgCancelIE.Visible = True
        End If
        If MamePDF = True Then
            imgOKPDF.Visible = True
        Else
            imgCancelPDF.Visible = True
        End If
        If MameSQL = True Then
            imgOKSQL.Visible = True
        Else
            imgCancelSQL.Visible = True
        End If

        '================================== Zkontroluje a odstraní starou instalaci ==================================
        DetailLog("Zvolená cesta pro instalaci", CestaKInstalaci)
        ' An empty path is treated as not existing, so nothing is deleted.
        If Directory.Exists(CestaKInstalaci) Then
            DetailLogOnlyText("Tato složka již existuje")
            Try
                ' The whole folder is deleted recursively before the connection test. If that test
                ' is cancelled, the old install is already gone.
                Directory.Delete(CestaKInstalaci, True)
                DetailLogOnlyText("Složka pro instalaci smazána")
            Catch ex As Exception
                DetailLog("Nepodařilo se mi smazat složku pro instalaci", ex.Message)
                ' Files held open by a running program make the delete fail, so the wizard stays
                ' on this step.
                MsgBox("Instalační program nemůže pokračovat. Ujistěte se, že máte zavřené všechny ostatní programy.", vbCritical)
                Exit Sub
            End Try
        End If

        ' Only OK from the connection test moves on to step 3. Any other result keeps the user on
        ' this step.
        Dim dr As DialogResult = testconnect.ShowDialog()
        If dr = DialogResult.OK Then
        Else
            Exit Sub
        End If
        DesignProgressStep(3)
    End Sub
#End Region

#Region "Metody ke Krok č.2"
    Private Sub backMethod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backMethod.Click
        'Zobrazí předchozího kroku
        DesignProgressStep(1)
    End Sub
    Private Sub nextWelcome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextWelcome.Click
        'Zobrazí po kliknutí na tlačítko "Další" další krok dle nadpisu
        DesignProgressStep(2)
    End Sub
#End Region

#Region "Metody ke Krok č.3"

    Private Sub backCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backCheck.Click
        DesignProgressStep(2)
    End Sub
    Private Sub nextCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextCheck.Click

        '================================== Zobrazení objektů dle užívané instalace ==================================
        If FullInstall = True Then
            ' The SQL download panels are shown only for the full install. In the restricted
            ' install they stay hidden even though their values are still set below.
            grpDownload.Size = New Size(512, 310)
            pDownSQL.Visible = True
            pDownSQL2.Visible = True
        Else
            grpDownload.Size = New Size(512, 240)
            pDownSQL.Visible = False
            pDownSQL2.Visible = False
        End If

        '================================== Zjistí a přepíše velikost na stažení ==================================
        'Vyhodnocení PDF prohlížeče s předáním proměnných
        If MamePDF = True Then
            'Uživatel už má PDF prohlížeč, tzn. nemusí se stahovat, ale jedná se pouze o kontrolu
            lblDownPDF.ForeColor = Color.YellowGreen
            lblSpeedPDF.Visible = False
            speedPDF.Visible = False
            ' Each progress bar has a maximum of 1: value 1 marks an item already present, value 0
            ' an item still to download.
            prgDownPDF.Maximum = 1
            prgDownPDF.Value = 1
            lblStazenoPDF.Visible = True
            lblSizeTextPDF.Visible = False
            lblSizePDF.Visible = False
        Else
            lblDownPDF.ForeColor = Color.LightCoral
            lblSpeedPDF.Visible = True
            speedPDF.Visible = True
            prgDownPDF.Maximum = 1
            prgDownPDF.Value = 0
            lblStazenoPDF.Visible = False
            lblSizeTextPDF.Visible = True
            lblSizePDF.Visible = True
            ' Sizes use decimal megabytes: 52,428,800 bytes / 1,000,000 = 52.4288, shown as "52.43
            ' MB". Each lookup is a blocking web request on the UI thread, so the form stops
            ' responding until it returns.
            lblSizePDF.Text = Math.Round(Convert.ToDouble(CheckSizeOnWeb(LinkPDF) / 1000000), 2) & " MB"
        End If
        'Vyhodnocení IE prohlížeče s předáním proměnných
        If MameIE = True Then
            'Uživatel už má IE prohlížeč, tzn. nemusí se stahovat, ale jedná se pouze o kontrolu
            lblDownIE.ForeColor = Color.YellowGreen
            lblSpeedIE.Visible = False
            speedIE.Visible = False
            prgDownIE.Maximum = 1
            prgDownIE.Value = 1
            lblStazenoIE.Visible = True
            lblSizeTextIE.Visible = False
            lblSizeIE.Visible = False
        Else
            lblDownIE.ForeColor = Color.LightCoral
            lblSpeedIE.Visible = True
            speedIE.Visible = True
            prgDownIE.Maximum = 1
            prgDownIE.Value = 0
            lblStazenoIE.Visible = False
            lblSizeTextIE.Visible = True
            lblSizeIE.Visible = True
            lblSizeIE.Text = Math.Round(Convert.ToDouble(CheckSizeOnWeb(LinkInternetExplorer) / 1000000), 2) & " MB"
        End If
        'Vyhodnocení SQL databáze s předáním proměnných
        If MameSQL = True Then
            'Uživatel už má nainstalovaný SQL databázový systém, tzn. nemusí se stahovat, ale jedná se pouze o kontrolu
            lblDownSQL.ForeColor = Color.YellowGreen
            lblSpeedSQL.Visible = False
            speedSQL.Visible = False
            prgDownSQL.Maximum = 1
            prgDownSQL.Value = 1
            lblStazenoSQL.Visible = True
            lblSizeTextSQL.Visible = False
            lblSizeSQL.Visible = False
        Else
            'Uživatel SQL nemá nainstalovaný, databáze se bude stahovat
            lblDownSQL.ForeColor = Color.LightCoral
            lblSpeedSQL.Visible = True
            speedSQL.Visible = True
            prgDownSQL.Maximum = 1
            prgDownSQL.Value = 0
            lblStazenoSQL.Visible = False
            lblSizeTextSQL.Visible = True
            lblSizeSQL.Visible = True
            lblSizeSQL.Text = Math.Round(Convert.ToDouble(CheckSizeOnWeb(AktivniLinkMSSQL) / 1000000), 2) & " MB"
        End If
        'Vyhodnocení programu Evidence norem s předáním proměnných
        lblDownProgram.ForeColor = Color.LightCoral
        lblSpeedProgram.Visible = True
        speedProgram.Visible = True
        ' The program itself is always downloaded, so it never gets the "already present" state.
        prgDownProgram.Maximum = 1
        prgDownProgram.Value = 0
        lblStazenoProgram.Visible = False
        lblSizeTextProgram.Visible = True
        lblSizeProgram.Visible = True
        If FullInstall = True Then
            ' The full and restricted installs download different packages, so the size shown
            ' follows FullInstall.
            lblSizeProgram.Text = Math.Round(Convert.ToDouble(CheckSizeOnWeb(LinkProgram_Full) / 1000000), 2) & " MB"
        Else
            lblSizeProgram.Text = Math.Round(Convert.ToDouble(CheckSizeOnWeb(LinkProgram_Omez) / 1000000), 2) & " MB"
        End If
        DesignProgressStep(4)
    End Sub

    'Funkce vrací hodnotu ze serveru, jak velký soubor chce stáhnout.
    Private Function CheckSizeOnWeb(ByVal linkAdress As String) As Integer
        ' A failed request, a non-HTTP response or a size over 2,147,483,647 bytes (CInt
        ' overflows) ends in the Catch. The function then returns 0, so the caller shows "0 MB"
        ' rather than stopping.
        Try
            'Vytvoří žádost o stažení
            Dim Request As WebRequest = WebRequest.Create(linkAdress)
            ' With a proxy, the name and password go only to the proxy. Without one, the current
            ' Windows credentials are sent to the target server.
            If MameProxy = True Then
                'Připojí se s využitím proxy
                Dim Proxy As New WebProxy(ProxyServer)
                Request.Proxy = Proxy
                Dim NC As New NetworkCredential(ProxyJmeno, ProxyPass)
                Request.Proxy.Credentials = NC
            Else
                Request.Credentials = CredentialCache.DefaultCredentials
            End If

            'Uloží si data odezvy serveru
            Dim Response As HttpWebResponse = Request.GetResponse
            ' ContentLength is -1 when the server sends no length header. Delka is a shared field,
            ' so each call overwrites the previous size.
            Delka = Response.ContentLength
            ' Closing the response frees the connection. Later size checks to the same host would
            ' otherwise wait on the per-host connection limit.
            Response.Close()

            'Vrátí hodnotu velikosti souboru na serveru
            Return CInt(Delka)
        Catch ex As Exception
            DetailLog("Chyba! Nepodařilo se mi zkontrolovat velikost souboru na webu. Link: '" & linkAdress & "'. Chyba", ex.Message)
        End Try
    End Function

#End Region

#Region "Metody ke Krok č.4"
    Private Sub backDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backDownload.Click
        DesignProgressStep(3)
    End Sub

#End Region

End Class
