' Drives a seven-step installer wizard on one borderless form. Each step is a panel that
' DesignProgressStep shows while highlighting the matching left-menu entry, and the Next and Back
' handlers move between the steps. Leaving step 2 checks the Windows version and service pack,
' picks the SQL Server package by architecture and removes an earlier install. Leaving step 3 asks
' the server for download sizes, and leaving step 4 downloads the missing parts, runs their
' installers one by one, reads the registry again and shows the result. State is shared through
' form fields such as FullInstall, the Mame* presence flags set by ZjistiKomponenty,
' CestaKInstalaci and the localized strings set by NastavJazyk, and the log writer opened in
' Hlavni_Load must exist before any DetailLog call.
Imports System.Net
Imports System.IO

Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

#Region "Metody k prvnímu kroku"
    ''' <summary>
    ''' Runs when leaving step 2. Only a full install, which also installs SQL Server, gets the
    ''' Windows version and service pack checks. A failed check logs, shows the message, shows step
    ''' 2 again and stops. After the checks it fills the step 3 summary and removes an earlier
    ''' install, and step 3 appears only once the connection test dialog returns OK.
    ''' </summary>
    Private Sub nextMethod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextMethod.Click
        'Získá cestu kam chce uživatel program nainstalovat
        CestaKInstalaci = txtPatch.Text
        'Zjistí se informace o operačním systému
        If FullInstall = True Then
            ' InStr returns the 1-based position of the match or 0, and a non-zero result counts
            ' as True. Each branch is therefore a substring test against the OS name read in
            ' Hlavni_Load.
            If InStr(WindowsVersion, "Windows 8") Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)
            ElseIf InStr(WindowsVersion, "Windows 7") Then
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)
            ElseIf InStr(WindowsVersion, "Windows Vista") Then
                ' No service pack ("") or "Service Pack 1" blocks the install, but only when SQL
                ' Server is not already present.
                If (ServicePack = "" Or ServicePack = "Service Pack 1") And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack2)
                    MsgBox(ChybovaHlaska_ServicePack2)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If
            ElseIf InStr(WindowsVersion, "Windows XP") Then
                ' Not binds more weakly than =, so this reads as "the service pack is not Service
                ' Pack 3 and SQL Server is absent". An XP machine that already has SQL Server
                ' passes whatever its service pack.
                If Not ServicePack = "Service Pack 3" And MameSQL = False Then
                    DetailLog("Chyba u operačního systému", ChybovaHlaska_ServicePack3)
                    MsgBox(ChybovaHlaska_ServicePack3)
                    DesignProgressStep(2)
                    Exit Sub
                Else
                    'V tomto případě nám nezáleží, jaké PC na architekturu má, protože databázi dáváme vždy 86, z důvodu kompatibility
                    Architektura = 86
                    DetailLog("Použitá architektura pro MSSQL Server", Architektura)
                End If
            ElseIf InStr(WindowsVersion, "Windows Server 2008 R2") Then
                ' This branch must stay ahead of the plain Windows Server 2008 test below, because
                ' "Windows Server 2008" is also a substring of the R2 name. R2 therefore skips the
                ' service pack check.
                DetailLog("Použitá architektura pro MSSQL Server", Architektura)
            ElseIf InStr(WindowsVersion, "Windows Server 2008") Then
                If (ServicePack = "" Or ServicePack = "Service Pack 1") And MameSQL = False Then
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
                If (ServicePack = "" Or ServicePack = "Service Pack 1") And MameSQL = False Then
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
        ' A value of 32 is normalized to 86, and any value other than 86 selects the 64-bit
        ' package: 32 → 86 → LinkMSSQL86, 64 → LinkMSSQL64. This runs for both install types, so
        ' AktivniLinkMSSQL is set before nextCheck_Click reads its size.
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
            grpCheck.Size = New Size(510, 135)
            DetailLogOnlyText("Zvolená Kompletní instalace")
        Else
            grpCheck.Size = New Size(510, 104)
            DetailLogOnlyText("Zvolená Omezená instalace")
        End If
        ' Each component shows its OK image when ZjistiKomponenty found it in the registry, and
        ' its cancel image otherwise.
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
        ' An empty path is treated as not existing, so nothing is deleted. A folder is deleted only
        ' when it holds the program of an earlier install (full or restricted); any other folder stays.
        If File.Exists(Path.Combine(CestaKInstalaci, JmenoProgramu & ".exe")) Or File.Exists(Path.Combine(CestaKInstalaci, JmenoSouboruProOmezenouVerzi & ".exe")) Then
            ' A folder holding either program executable is taken as an earlier install, and it is
            ' deleted with all its content.
            DetailLogOnlyText("Tato složka již existuje")
            Try
                ' The folder of the old install is deleted recursively before the connection test. If
                ' that test is cancelled, the old install is already gone.
                Directory.Delete(CestaKInstalaci, True)
                DetailLogOnlyText("Složka pro instalaci smazána")
            Catch ex As Exception
                ' Deletion fails, for example, when a file inside is in use, and the wizard then
                ' stays on step 2.
                DetailLog("Nepodařilo se mi smazat složku pro instalaci", ex.Message)
                MsgBox("Instalační program nemůže pokračovat. Ujistěte se, že máte zavřené všechny ostatní programy.", vbCritical)
                Exit Sub
            End Try
        End If

        ' Any result other than OK from the connection test leaves the wizard on step 2.
        If testconnect.ShowDialog() <> DialogResult.OK Then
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
    ''' <summary>
    ''' Runs when leaving step 3 and fills the step 4 rows. A component already present is shown as
    ''' done with a full bar (Maximum 1, Value 1), and a missing one gets an empty bar plus its size
    ''' from the server. The program row is always treated as missing. Each CheckSizeOnWeb call is a
    ''' blocking web request, so the form does not respond until all sizes arrive.
    ''' </summary>
    Private Sub nextCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextCheck.Click

        '================================== Zobrazení objektů dle užívané instalace ==================================
        If FullInstall = True Then
            ' A full install shows the two SQL Server panels and needs the taller group, while a
            ' restricted install hides them.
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
            ' Bytes are divided by 1,000,000 and rounded to two places, e.g. 52,428,800 bytes →
            ' 52.43 MB. A failed size query returns 0 and shows 0 MB.
            lblSizePDF.Text = Math.Round(CheckSizeOnWeb(LinkPDF) / 1000000, 2) & " MB"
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
            lblSizeIE.Text = Math.Round(CheckSizeOnWeb(LinkInternetExplorer) / 1000000, 2) & " MB"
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
            lblSizeSQL.Text = Math.Round(CheckSizeOnWeb(AktivniLinkMSSQL) / 1000000, 2) & " MB"
        End If
        'Vyhodnocení programu Evidence norem s předáním proměnných
        lblDownProgram.ForeColor = Color.LightCoral
        lblSpeedProgram.Visible = True
        speedProgram.Visible = True
        prgDownProgram.Maximum = 1
        prgDownProgram.Value = 0
        lblStazenoProgram.Visible = False
        lblSizeTextProgram.Visible = True
        lblSizeProgram.Visible = True
        ' Only the main program package is measured here, although step 4 also downloads the
        ' uninstaller and the DLL into this same row.
        If FullInstall = True Then
            lblSizeProgram.Text = Math.Round(CheckSizeOnWeb(LinkProgram_Full) / 1000000, 2) & " MB"
        Else
            lblSizeProgram.Text = Math.Round(CheckSizeOnWeb(LinkProgram_Omez) / 1000000, 2) & " MB"
        End If
        DesignProgressStep(4)
    End Sub

    'Funkce vrací hodnotu ze serveru, jak velký soubor chce stáhnout.
    Public Function CheckSizeOnWeb(ByVal linkAdress As String) As Integer
        ' The size comes from the response's Content-Length, and the response is closed without
        ' its body being read. On any error the function logs and then ends without Return, which
        ' gives the Integer default 0. A length above the Integer range makes CInt throw and also
        ' ends in 0.
        Try
            Dim Request As WebRequest = VytvorZadost(linkAdress)

            'Uloží si data odezvy serveru
            Dim Response As HttpWebResponse = Request.GetResponse
            Delka = Response.ContentLength
            Response.Close()

            'Vrátí hodnotu velikosti souboru na serveru
            Return CInt(Delka)
        Catch ex As Exception
            DetailLog("Chyba! Nepodařilo se mi zkontrolovat velikost souboru na webu. Link: '" & linkAdress & "'. Chyba", ex.Message)
        End Try
    End Function

    'Funkce vytvoří žádost o soubor na serveru, s proxy serverem, pokud ho uživatel zvolil.
    Private Function VytvorZadost(ByVal linkAdress As String) As WebRequest
        'Vytvoří žádost o stažení
        Dim Request As WebRequest = WebRequest.Create(linkAdress)
        ' When a proxy is chosen, the entered proxy name and password authenticate to the proxy
        ' only. Without a proxy, the current Windows user's credentials are offered to the target
        ' server.
        If MameProxy = True Then
            'Připojí se s využitím proxy
            Request.Proxy = New WebProxy(ProxyServer)
            Request.Proxy.Credentials = New NetworkCredential(ProxyJmeno, ProxyPass)
        Else
            Request.Credentials = CredentialCache.DefaultCredentials
        End If
        Return Request
    End Function

#End Region

#Region "Metody ke Krok č.4"
    Private Sub backDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backDownload.Click
        DesignProgressStep(3)
    End Sub

    ''' <summary>
    ''' Runs when leaving step 4 and carries the wizard through steps 5, 6 and 7 in one call.
    ''' Downloads come first, and the first failed download ends the method on step 4, leaving the
    ''' files already saved in the folder. The installers then run one after another on the UI
    ''' thread.
    ''' </summary>
    Private Sub nextDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextDownload.Click
        '================================== Vytvoří složku pro instalaci ==================================
        Try
            ' CreateDirectory also succeeds when the folder already exists, and it creates any
            ' missing parent folders.
            Directory.CreateDirectory(CestaKInstalaci)
        Catch ex As Exception
            DetailLog(ErrorFolder, ex.Message)
            MsgBox(ErrorFolder, vbCritical)
            Exit Sub
        End Try

        '================================== Stáhne chybějící součásti ==================================
        Dim LinkProgram As String = LinkProgram_Omez
        If FullInstall = True Then
            LinkProgram = LinkProgram_Full
        End If
        ' Because of AndAlso, StahniSoubor runs only for a missing component, and a False result
        ' ends the method.
        If MamePDF = False AndAlso StahniSoubor(LinkPDF, prgDownPDF, lblSpeedPDF, speedPDF, lblStazenoPDF) = False Then Exit Sub
        If MameIE = False AndAlso StahniSoubor(LinkInternetExplorer, prgDownIE, lblSpeedIE, speedIE, lblStazenoIE) = False Then Exit Sub
        ' SQL Server is downloaded only for a full install, matching the install call below.
        If FullInstall = True AndAlso MameSQL = False AndAlso StahniSoubor(AktivniLinkMSSQL, prgDownSQL, lblSpeedSQL, speedSQL, lblStazenoSQL) = False Then Exit Sub
        ' The program, the uninstaller and the DLL share the program row, so its bar restarts from
        ' 0 for each of the three files.
        For Each Link As String In New String() {LinkProgram, LinkUninstall, LinkDLL}
            If StahniSoubor(Link, prgDownProgram, lblSpeedProgram, speedProgram, lblStazenoProgram) = False Then Exit Sub
        Next

        '================================== Krok č.5: nainstaluje stažené součásti ==================================
        DesignProgressStep(5)
        ' Steps 5 to 7 run without user input, and the SQL Server rows are visible only for a full
        ' install.
        pInstSQL.Visible = FullInstall
        pInstSQL2.Visible = FullInstall
        ' Each Instaluj call blocks until its installer exits. The presence flags are the same
        ' ones the downloads used, so a component already present is marked installed without
        ' anything being run.
        Instaluj(MamePDF, LinkPDF, lblInstallPDF, prgInstallPDF)
        Instaluj(MameIE, LinkInternetExplorer, lblInstallIE, prgInstallIE)
        If FullInstall = True Then
            Instaluj(MameSQL, AktivniLinkMSSQL, lblInstallSQL, prgInstallSQL)
        End If
        ' The program and the DLL are always run, both reporting in the program row. The
        ' uninstaller downloaded above is not run.
        Instaluj(False, LinkProgram, lblInstallProgram, prgInstallProgram)
        Instaluj(False, LinkDLL, lblInstallProgram, prgInstallProgram)

        '================================== Krok č.6: závěrečná kontrola ==================================
        Dim MeliJsmeIE As Boolean = MameIE
        ' The IE flag is saved before the registry is read again. The restart note below therefore
        ' appears exactly when IE was missing before this install, whether or not its installer
        ' succeeded.
        ZjistiKomponenty()
        ' The program counts as installed when its executable, under the full or restricted name,
        ' exists in the install folder.
        MameProgram = File.Exists(Path.Combine(CestaKInstalaci, SouborProgramu()))
        DetailLog("Program nainstalován", MameProgram)
        ' Steps 6 and 7 use the same panel (see DesignProgressStep), so the results and the
        ' finishing options appear together. The second call moves the menu highlight to the last
        ' entry.
        DesignProgressStep(6)
        imgPDFok.Visible = MamePDF
        imgPDFcancel.Visible = Not MamePDF
        imgIEok.Visible = MameIE
        imgIEcancel.Visible = Not MameIE
        panelFSQL.Visible = FullInstall
        imgSQLok.Visible = MameSQL
        imgSQLcancel.Visible = Not MameSQL
        imgProgramOK.Visible = MameProgram
        imgProgramCancel.Visible = Not MameProgram
        'Po instalaci Internet Exploreru je potřeba restartovat počítač
        lblError.Text = RestartNeed
        lblError.Visible = Not MeliJsmeIE
        DesignProgressStep(7)
    End Sub

    'Stáhne soubor do složky pro instalaci, průběh ukazuje v daném progresbaru a rychlost v kb/s.
    Private Function StahniSoubor(ByVal linkAdress As String, ByVal prgDown As ProgressBar, ByVal lblSpeed As Label, ByVal speed As Label, ByVal lblStazeno As Label) As Boolean
        ' Saves the response body under the last segment of the URL in the install folder,
        ' overwriting any file of that name. After logging and showing an error, it returns False
        ' on any failure. The request, response and file stream are form fields, and the download
        ' runs on the UI thread.
        Try
            WReq = VytvorZadost(linkAdress)
            WRes = WReq.GetResponse
            Delka = WRes.ContentLength
            StreamFile = New FileStream(Path.Combine(CestaKInstalaci, Path.GetFileName(linkAdress)), FileMode.Create)
            Dim Odezva As Stream = WRes.GetResponseStream
            ' ReDim buffer(8191) gives 8192 bytes (indices 0 to 8191) per read.
            ReDim buffer(8191)
            pozice = 0
            last = 0
            lastUpdate = DateTime.Now
            prgDown.Maximum = 100
            prgDown.Value = 0
            Do
                precteno = Odezva.Read(buffer, 0, buffer.Length)
                ' Read returns 0 only at the end of the stream. Shorter reads are normal, so only
                ' precteno bytes are written.
                If precteno = 0 Then Exit Do
                StreamFile.Write(buffer, 0, precteno)
                pozice += precteno
                ' The percentage is bytes so far × 100 / total, e.g. 4,096,000 of 8,192,000 → 50.
                ' When the server sends no length, Delka is -1 and the bar stays at 0 until it is
                ' set to 100 after the loop.
                If Delka > 0 Then prgDown.Value = CInt(pozice * 100 / Delka)
                'Rychlost se přepočítá jednou za sekundu a na konci stahování
                If (DateTime.Now - lastUpdate).TotalSeconds >= 1 Or pozice = Delka Then
                    ' Speed is the bytes since the last update / 1024 / the seconds elapsed, with
                    ' the seconds floored at 0.001 to avoid dividing by zero; e.g. 2,048,000 bytes
                    ' in 1.0 s shows 2000 kb/s.
                    speed.Text = Math.Round((pozice - last) / 1024 / Math.Max((DateTime.Now - lastUpdate).TotalSeconds, 0.001)) & " kb/s"
                    last = pozice
                    lastUpdate = DateTime.Now
                    ' Running the message loop here repaints the bar and labels and handles
                    ' clicks, about once a second.
                    Application.DoEvents()
                End If
            Loop
            StreamFile.Close()
            WRes.Close()
            ' Setting the bar to 100 here also completes downloads whose length was unknown.
            prgDown.Value = 100
            lblSpeed.Visible = False
            speed.Visible = False
            lblStazeno.Visible = True
            DetailLog("Staženo", linkAdress)
            Return True
        Catch ex As Exception
            ' The partly written file is closed but not deleted.
            If StreamFile IsNot Nothing Then StreamFile.Close()
            DetailLog(ChybaPriStahovani & " Link: '" & linkAdress & "'. Chyba", ex.Message)
            MsgBox(ChybaPriStahovani, vbCritical)
            Return False
        End Try
    End Function

#End Region

#Region "Metody ke Krok č.5"
    'Spustí instalátor součásti a počká, až skončí. Součást, která už je nainstalovaná, se neinstaluje.
    Private Sub Instaluj(ByVal Mame As Boolean, ByVal linkAdress As String, ByVal lblStav As Label, ByVal prgInstall As ProgressBar)
        ' Mame True means the registry already listed the component, so only the label changes.
        If Mame = True Then
            lblStav.Text = Nainstalovano
        Else
            lblStav.Text = Instaluji
            ' Repaints the label before starting the process and waiting on it, both of which
            ' block the UI thread.
            Application.DoEvents()
            Dim Proces As Process = Spust(Path.GetFileName(linkAdress))
            lblStav.Text = CekamInstall
            Application.DoEvents()
            ' Blocks until the installer exits. The exit code is only logged, and the label shows
            ' the finished text for any code.
            Proces.WaitForExit()
            DetailLog("Instalace skončila s kódem", Proces.ExitCode)
            lblStav.Text = DokoncenInstall
        End If
        ' Both paths end with a full bar in Blocks style.
        prgInstall.Style = ProgressBarStyle.Blocks
        prgInstall.Value = prgInstall.Maximum
    End Sub

    'Spustí soubor ze složky pro instalaci, která je i jeho pracovní složkou.
    Private Function Spust(ByVal soubor As String) As Process
        ' The file is started by name from the install folder, with that folder as the working
        ' directory, so relative paths used by the started program resolve against it. The caller
        ' decides whether to wait.
        Dim Proces As New Process
        Proces.StartInfo.FileName = Path.Combine(CestaKInstalaci, soubor)
        Proces.StartInfo.WorkingDirectory = CestaKInstalaci
        DetailLog("Spouštím", Proces.StartInfo.FileName)
        Proces.Start()
        Return Proces
    End Function

    'Soubor programu, který instalace nainstaluje: kompletní nebo omezená verze.
    Private Function SouborProgramu() As String
        ' These names must match the ones nextMethod_Click checks when it looks for an earlier
        ' install.
        If FullInstall = True Then
            Return JmenoProgramu & ".exe"
        End If
        Return JmenoSouboruProOmezenouVerzi & ".exe"
    End Function
#End Region

#Region "Metody ke Krok č.7"
    Private Sub buttonFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonFinish.Click
        ' Process.Start with a folder path lets the shell open it in the file manager, and a
        ' failure is only logged.
        If chkFOtevrit.Checked = True Then
            'Otevře složku s programem tak, jak složky otevírá systém
            Try
                Process.Start(CestaKInstalaci)
            Catch ex As Exception
                DetailLog("Nepodařilo se mi otevřít složku s programem", ex.Message)
            End Try
        End If
        If chkFPortex.Checked = True Then
            ' Starts the program without waiting for it.
            Spust(SouborProgramu())
        End If
        DetailLogOnlyText("Instalace ukončena")
        ' The log writer is closed just before the form closes, and any later DetailLog call would
        ' fail on the closed writer.
        objWriter.Close()
        Me.Close()
    End Sub
#End Region

#Region "Obecné metody"
    ''' <summary>
    ''' Opens the log first, because ZjistiKomponenty and DesignProgressStep write to it. The file
    ''' in the temp folder is overwritten on every run. The language follows CodeJazyku: "ces" gives
    ''' Czech and anything else gives English.
    ''' </summary>
    Private Sub Hlavni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Log instalace je v dočasné složce uživatele
        objWriter = New StreamWriter(Path.Combine(Path.GetTempPath, "InstallEviNor.log"))
        ' AutoFlush writes each line straight to the file, so the log stays complete even if the
        ' installer ends abruptly.
        objWriter.AutoFlush = True
        WindowsVersion = My.Computer.Info.OSFullName
        DetailLog("Operační systém", WindowsVersion & " " & ServicePack)
        If CodeJazyku = "ces" Then
            NastavJazyk("CZ")
        Else
            NastavJazyk("EN")
        End If
        ' Reads the presence flags before step 1, so that nextMethod_Click and nextCheck_Click can
        ' show them.
        ZjistiKomponenty()
        'Okno má velikost jednoho kroku: levé menu vedle nadpisu nad panelem kroku
        Me.ClientSize = New Size(panelLeft.Width + panelWelcome.Width, Panel1.Height + panelWelcome.Height)
        DesignProgressStep(1)
    End Sub

    'Zjistí z registru, které součásti už jsou nainstalované.
    Private Sub ZjistiKomponenty()
        ' A component counts as present when its key exists under HKEY_LOCAL_MACHINE, and
        ' OpenSubKey returns Nothing for a missing key. Values inside the key are not checked. The
        ' same check runs again after installing to refresh the flags.
        MamePDF = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Adobe\Acrobat Reader") IsNot Nothing
        MameIE = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Internet Explorer") IsNot Nothing
        MameSQL = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server") IsNot Nothing
        DetailLog("PDF prohlížeč", MamePDF)
        DetailLog("Internet Explorer", MameIE)
        DetailLog("MSSQL Server", MameSQL)
    End Sub

    'Zapíše do logu text a hodnotu.
    Public Sub DetailLog(ByVal text As String, ByVal hodnota As String)
        ' Boolean and Integer arguments from callers are converted to text, e.g. "MSSQL Server:
        ' True" or "Krok: 3".
        objWriter.WriteLine(text & ": " & hodnota)
    End Sub

    'Zapíše do logu jen text.
    Public Sub DetailLogOnlyText(ByVal text As String)
        objWriter.WriteLine(text)
    End Sub

    'Zobrazí daný krok průvodce (1 až 7) a vyznačí ho v levém menu.
    Public Sub DesignProgressStep(ByVal krok As Integer)
        ' There are seven entries, one per step 1 to 7, and a krok outside 1 to 7 makes the index
        ' krok - 1 fail. panelFControl is listed for both steps 6 and 7, so those steps show the
        ' same panel and differ only in the highlighted menu entry and the heading.
        Dim Panely() As Panel = {panelWelcome, panelMethod, panelCheck, panelDownload, panelInstall, panelFControl, panelFControl}
        Dim Menu() As Panel = {pnlWelcome, pnlZpusob, pnlReq, pnlDownload, pnlInstall, pnlFinalControl, pnlFinish}
        Dim Nadpisy() As String = {Vitejte, Zpusob, Potrebne, Downloading, Install, FControl, Finish}
        ' Stored so that NastavJazyk can redraw the current step after a language change.
        CisloProgresiku = krok
        For i As Integer = 0 To 6
            ' All panels are hidden and all menu entries dimmed first, and only the target is
            ' shown again below.
            Panely(i).Visible = False
            Menu(i).BackColor = SystemColors.ControlDarkDark
        Next
        ' Places the panel to the right of the left menu and below the header, the layout
        ' Hlavni_Load sized the window for.
        Panely(krok - 1).Location = New Point(panelLeft.Width, Panel1.Height)
        Panely(krok - 1).Visible = True
        Menu(krok - 1).BackColor = Color.SteelBlue
        lblMenuProgress.Text = Nadpisy(krok - 1)
        DetailLog("Krok", krok)
    End Sub

    Private Sub radFull_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radFull.CheckedChanged
        ' Only radFull is watched. Unchecking it, for example by selecting another radio button in
        ' its group, raises this event and sets FullInstall to False.
        FullInstall = radFull.Checked
    End Sub
#End Region

#Region "Okno"
    Private Sub btnPatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPatch.Click
        'Uživatel vybere složku, do které se vytvoří složka programu
        If PathDialog.ShowDialog() = DialogResult.OK Then
            ' The program folder name is appended to the chosen parent folder. nextMethod_Click
            ' later reads this path from txtPatch and deletes it if it holds an earlier install.
            txtPatch.Text = Path.Combine(PathDialog.SelectedPath, JmenoSlozkyProgramu)
        End If
    End Sub

    Private Sub vypnout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vypnout.Click
        ' The question uses the program name as its window title, and the wizard closes only on
        ' Yes.
        dlgResult = MessageBox.Show(UkoncitText, JmenoProgramu, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dlgResult = DialogResult.Yes Then
            DetailLogOnlyText("Instalace ukončena uživatelem")
            objWriter.Close()
            Me.Close()
        End If
    End Sub

    Private Sub minimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    'Okno nemá okraj, posouvá se tažením za panel s nadpisem.
    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        ' Stores the cursor's offset from the form's top-left corner at mouse-down.
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If e.Button = MouseButtons.Left Then
            Point = Control.MousePosition
            ' Moving keeps that offset. For example, a form at (400, 250) and a press at (500,
            ' 300) give an offset of (100, 50), so a cursor at (520, 310) moves the form to (420,
            ' 260).
            Point.Offset(-X, -Y)
            Me.Location = Point
        End If
    End Sub
#End Region

#Region "Jazyk"
    Private Sub NastavCZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastavCZ.Click
        NastavJazyk("CZ")
    End Sub

    Private Sub NastavEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastavEN.Click
        NastavJazyk("EN")
    End Sub

    'Nastaví texty průvodce v češtině ("CZ") nebo v angličtině ("EN").
    Public Sub NastavJazyk(ByVal jazyk As String)
        ' Any value other than "CZ" selects English.
        PouzivanyJazyk = jazyk
        If jazyk = "CZ" Then
            Vitejte = "VÍTEJTE"
            Zpusob = "ZPŮSOB INSTALACE"
            Potrebne = "POŽADAVKY"
            Downloading = "STAHOVÁNÍ"
            Install = "INSTALACE"
            FControl = "ZÁVĚREČNÁ KONTROLA"
            Finish = "DOKONČENÍ"
            Dalsi = "DALŠÍ"
            Predchozi = "ZPĚT"
            Stazeno = "Staženo"
            Nainstalovano = "Nainstalováno"
            Instaluji = "Instaluji..."
            CekamInstall = "Čekám na dokončení instalace..."
            DokoncenInstall = "Instalace dokončena"
            FinalTextForCHK = "Otevřít složku s programem"
            FinalTextForCHK2 = "Spustit " & JmenoProgramu
            RestartNeed = "Pro dokončení instalace Internet Exploreru je nutné restartovat počítač."
            ErrorFolder = "Nepodařilo se vytvořit složku pro instalaci."
            NoConnect = "Nepodařilo se připojit k serveru. Zkontrolujte připojení k internetu a nastavení proxy serveru."
            UkoncitText = "Opravdu chcete ukončit instalaci?"
            ChybaPriStahovani = "Při stahování souboru nastala chyba."
            ChybovaHlaska_ServicePack2 = "Pro instalaci Microsoft SQL Server je nutné nainstalovat Service Pack 2."
            ChybovaHlaska_ServicePack3 = "Pro instalaci Microsoft SQL Server je nutné nainstalovat Service Pack 3."
        Else
            Vitejte = "WELCOME"
            Zpusob = "INSTALLATION TYPE"
            Potrebne = "REQUIREMENT"
            Downloading = "DOWNLOADING"
            Install = "INSTALLING"
            FControl = "FINAL CONTROL"
            Finish = "FINISH"
            Dalsi = "NEXT"
            Predchozi = "BACK"
            Stazeno = "Downloaded"
            Nainstalovano = "Installed"
            Instaluji = "Installing..."
            CekamInstall = "Waiting for the installation to finish..."
            DokoncenInstall = "Installation finished"
            FinalTextForCHK = "Open the program folder"
            FinalTextForCHK2 = "Run " & JmenoProgramu
            RestartNeed = "The computer must be restarted to finish the installation of Internet Explorer."
            ErrorFolder = "The installation folder could not be created."
            NoConnect = "The server could not be reached. Check the internet connection and the proxy server settings."
            UkoncitText = "Do you really want to quit the installation?"
            ChybaPriStahovani = "An error occurred while downloading a file."
            ChybovaHlaska_ServicePack2 = "Microsoft SQL Server needs Service Pack 2 to be installed."
            ChybovaHlaska_ServicePack3 = "Microsoft SQL Server needs Service Pack 3 to be installed."
        End If
        WelcomeMessageCZ.Visible = (jazyk = "CZ")
        WelcomeMessageEN.Visible = (jazyk <> "CZ")
        'Levé menu a nadpisy kroků
        lblVitejte.Text = Vitejte
        lblZpusobInstalace.Text = Zpusob
        grpMethod.Text = Zpusob
        lblPotrebne.Text = Potrebne
        grpCheck.Text = Potrebne
        lblStahovani.Text = Downloading
        grpDownload.Text = Downloading
        lblInstalace.Text = Install
        grpInstall.Text = Install
        lblFinalControl.Text = FControl
        grpFControl.Text = FControl
        lblFinish.Text = Finish
        ' Only the Next buttons of steps 1 to 3 and the Back buttons of steps 2 to 4 get their
        ' text here.
        For Each Tlacitko As Button In New Button() {nextWelcome, nextMethod, nextCheck}
            Tlacitko.Text = Dalsi
        Next
        For Each Tlacitko As Button In New Button() {backMethod, backCheck, backDownload}
            Tlacitko.Text = Predchozi
        Next
        For Each Popisek As Label In New Label() {lblStazenoPDF, lblStazenoIE, lblStazenoSQL, lblStazenoProgram}
            Popisek.Text = Stazeno
        Next
        For Each Popisek As Label In New Label() {lblInstalled1, lblInstalled2, lblInstalled3, lblInstalled4}
            Popisek.Text = Nainstalovano
        Next
        chkFOtevrit.Text = FinalTextForCHK
        chkFPortex.Text = FinalTextForCHK2
        ' Redraws the current step so that lblMenuProgress takes the new heading. A value of 0 is
        ' skipped, since DesignProgressStep(0) would index -1.
        If CisloProgresiku > 0 Then
            DesignProgressStep(CisloProgresiku)
        End If
    End Sub
#End Region

End Class
