Imports Microsoft.Win32

'Průvodce i jeho dialogy jsou výchozí instance jednoho vlákna a registr je společný: testy běží po jednom.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Pomocnik
    Public ReadOnly Klice() As String = {"SOFTWARE\Adobe\Acrobat Reader", "SOFTWARE\Microsoft\Internet Explorer", "SOFTWARE\Microsoft\Microsoft SQL Server"}
    Public ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/DownloadServer/bin/Debug/net48"))
    Public ReadOnly Port As Integer = VolnyPort()
    Private Server As Process
    Private Casovac As Timer

    Private Function VolnyPort() As Integer
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Listener.Start()
        VolnyPort = CType(Listener.LocalEndpoint, Net.IPEndPoint).Port
        Listener.Stop()
        'Bez volby proxy dojde program na stub server přes http_proxy, jako při spuštění z README
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & VolnyPort)
    End Function

    'Otevře průvodce tak, jak ho otevírá aplikace (výchozí instance); z registru součástí zůstane jen klíč Nainstalovany.
    Public Function OtevriPruvodce(Optional ByVal KodJazyka As String = "eng", Optional ByVal Nainstalovany As String = Nothing) As Hlavni
        SmazKlice()
        If Nainstalovany IsNot Nothing Then Registry.LocalMachine.CreateSubKey(Nainstalovany).Close()
        ZavriPruvodce()
        Dim Pruvodce As Hlavni = Global.InstallEviNor.My.MyProject.Forms.Hlavni
        Pruvodce.CodeJazyku = KodJazyka
        Pruvodce.Show()
        Return Pruvodce
    End Function

    'Otevře průvodce na kroku 2 s novou složkou pro instalaci.
    Public Function NaKroku2(Optional ByVal Windows As String = "Microsoft Windows 7 Professional", Optional ByVal ServicePack As String = "") As Hlavni
        Dim Pruvodce As Hlavni = OtevriPruvodce()
        Pruvodce.nextWelcome.PerformClick()
        Pruvodce.WindowsVersion = Windows
        Pruvodce.ServicePack = ServicePack
        Pruvodce.txtPatch.Text = Path.Combine(NovaSlozka(), "EviNor32")
        Return Pruvodce
    End Function

    'Projde testem připojení na krok 3.
    Public Sub NaKroku3(ByVal Pruvodce As Hlavni)
        SpustServer()
        Odpovidej("Otestovat")
        Pruvodce.nextMethod.PerformClick()
    End Sub

    'Klik myší na prvek, který není tlačítkem (panel).
    Public Sub Klikni(ByVal Prvek As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Prvek, New Object() {EventArgs.Empty})
    End Sub

    Public Function Log() As String
        Using Cteni As New FileStream(Path.Combine(Path.GetTempPath(), "InstallEviNor.log"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Return New StreamReader(Cteni).ReadToEnd()
        End Using
    End Function

    'Zavře průvodce, který zůstal otevřený, i s jeho logem a dialogem.
    Public Sub ZavriPruvodce()
        If Casovac IsNot Nothing Then Casovac.Dispose()
        If Global.InstallEviNor.My.MyProject.Forms.Hlavni.objWriter IsNot Nothing Then
            Global.InstallEviNor.My.MyProject.Forms.Hlavni.objWriter.Close()
        End If
        Global.InstallEviNor.My.MyProject.Forms.Hlavni = Nothing
        Global.InstallEviNor.My.MyProject.Forms.testconnect = Nothing
    End Sub

    'Smaže klíče, které součásti (a jejich zástupné instalátory) zapisují do registru.
    Public Sub SmazKlice()
        For Each Klic As String In Klice
            Registry.LocalMachine.DeleteSubKeyTree(Klic, False)
        Next
    End Sub

    'Stiskne postupně v každém dalším dialogu, který se otevře, tlačítko s daným textem.
    Public Sub Odpovidej(ByVal ParamArray Tlacitka() As String)
        Dim Fronta As New Queue(Of String)(Tlacitka)
        'Odpovědi, které předchozí test nevyužil, se zahodí
        If Casovac IsNot Nothing Then Casovac.Dispose()
        Casovac = New Timer With {.Interval = 100}
        AddHandler Casovac.Tick,
            Sub()
                Dim Dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If Dialog Is Nothing Then Return
                If Fronta.Count = 0 Then
                    'Dialog, který test nečeká, zavře, aby test neuvázl
                    Dialog.BeginInvoke(New MethodInvoker(AddressOf Dialog.Close))
                    Return
                End If
                Dim Tlacitko As Button = NajdiTlacitko(Dialog, Fronta.Peek())
                If Tlacitko IsNot Nothing Then
                    Fronta.Dequeue()
                    'Stisk až po návratu z časovače, aby časovač odpověděl i dialogu, který stisk otevře
                    Tlacitko.BeginInvoke(New MethodInvoker(AddressOf Tlacitko.PerformClick))
                End If
            End Sub
        Casovac.Start()
    End Sub

    Private Function NajdiTlacitko(ByVal Rodic As Control, ByVal Text As String) As Button
        For Each Prvek As Control In Rodic.Controls
            If TypeOf Prvek Is Button AndAlso Prvek.Text = Text Then Return CType(Prvek, Button)
            Dim Nalezeno As Button = NajdiTlacitko(Prvek, Text)
            If Nalezeno IsNot Nothing Then Return Nalezeno
        Next
        Return Nothing
    End Function

    Public Function NovaSlozka() As String
        Dim Slozka As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Slozka)
        Return Slozka
    End Function

    Public Sub SpustServer()
        If Server IsNot Nothing Then Return
        Server = Process.Start(New ProcessStartInfo(Path.Combine(Stubs, "DownloadServer.exe"), """" & Path.Combine(Stubs, "www") & """ " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Server.BeginOutputReadLine()
        'Čeká, až server přijímá spojení
        For Pokus As Integer = 1 To 100
            Try
                Using Klient As New Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Return
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Public Sub ZastavServer()
        If Server Is Nothing Then Return
        Server.Kill()
        Server.WaitForExit()
        Server = Nothing
    End Sub
End Module

'Po každém testu zavře průvodce, zastaví stub server a smaže klíče součástí z registru.
Public MustInherit Class TestPruvodce
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ZavriPruvodce()
        ZastavServer()
        SmazKlice()
    End Sub
End Class
