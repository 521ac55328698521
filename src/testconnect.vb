Public Class testconnect

    Private Sub testconnect_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        'Údaje o proxy serveru se zadávají jen tehdy, když je uživatel zvolil
        grpProxy.Visible = Hlavni.chkProxy.Checked
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'Předá údaje o proxy serveru průvodci
        Hlavni.MameProxy = Hlavni.chkProxy.Checked
        If Hlavni.MameProxy = True Then
            Hlavni.ProxyServer = txtProxyServer.Text
            Hlavni.ProxyJmeno = txtProxyJmeno.Text
            Hlavni.ProxyPass = txtProxyPass.Text
        End If
        'Server odpověděl, když vrátil velikost souboru uninstall.exe, který se stahuje vždy
        If Hlavni.CheckSizeOnWeb(Hlavni.LinkUninstall) > 0 Then
            Hlavni.DetailLog("Test připojení k serveru", "v pořádku")
            Me.DialogResult = DialogResult.OK
        Else
            Hlavni.DetailLog("Test připojení k serveru", Hlavni.NoConnect)
            MsgBox(Hlavni.NoConnect, vbExclamation)
        End If
    End Sub

End Class
