<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testconnect
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblInfo = New System.Windows.Forms.Label
        Me.grpProxy = New System.Windows.Forms.GroupBox
        Me.lblProxyServer = New System.Windows.Forms.Label
        Me.txtProxyServer = New System.Windows.Forms.TextBox
        Me.lblProxyJmeno = New System.Windows.Forms.Label
        Me.txtProxyJmeno = New System.Windows.Forms.TextBox
        Me.lblProxyPass = New System.Windows.Forms.Label
        Me.txtProxyPass = New System.Windows.Forms.TextBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.grpProxy.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(12, 9)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(310, 30)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "Test připojení k serveru s instalačními soubory."
        '
        'grpProxy
        '
        Me.grpProxy.Controls.Add(Me.lblProxyServer)
        Me.grpProxy.Controls.Add(Me.txtProxyServer)
        Me.grpProxy.Controls.Add(Me.lblProxyJmeno)
        Me.grpProxy.Controls.Add(Me.txtProxyJmeno)
        Me.grpProxy.Controls.Add(Me.lblProxyPass)
        Me.grpProxy.Controls.Add(Me.txtProxyPass)
        Me.grpProxy.Location = New System.Drawing.Point(12, 42)
        Me.grpProxy.Name = "grpProxy"
        Me.grpProxy.Size = New System.Drawing.Size(310, 100)
        Me.grpProxy.TabIndex = 1
        Me.grpProxy.TabStop = False
        Me.grpProxy.Text = "Proxy server"
        '
        'lblProxyServer
        '
        Me.lblProxyServer.Location = New System.Drawing.Point(6, 22)
        Me.lblProxyServer.Name = "lblProxyServer"
        Me.lblProxyServer.Size = New System.Drawing.Size(60, 13)
        Me.lblProxyServer.TabIndex = 0
        Me.lblProxyServer.Text = "Server:"
        '
        'txtProxyServer
        '
        Me.txtProxyServer.Location = New System.Drawing.Point(72, 19)
        Me.txtProxyServer.Name = "txtProxyServer"
        Me.txtProxyServer.Size = New System.Drawing.Size(225, 20)
        Me.txtProxyServer.TabIndex = 1
        '
        'lblProxyJmeno
        '
        Me.lblProxyJmeno.Location = New System.Drawing.Point(6, 48)
        Me.lblProxyJmeno.Name = "lblProxyJmeno"
        Me.lblProxyJmeno.Size = New System.Drawing.Size(60, 13)
        Me.lblProxyJmeno.TabIndex = 2
        Me.lblProxyJmeno.Text = "Jméno:"
        '
        'txtProxyJmeno
        '
        Me.txtProxyJmeno.Location = New System.Drawing.Point(72, 45)
        Me.txtProxyJmeno.Name = "txtProxyJmeno"
        Me.txtProxyJmeno.Size = New System.Drawing.Size(225, 20)
        Me.txtProxyJmeno.TabIndex = 3
        '
        'lblProxyPass
        '
        Me.lblProxyPass.Location = New System.Drawing.Point(6, 74)
        Me.lblProxyPass.Name = "lblProxyPass"
        Me.lblProxyPass.Size = New System.Drawing.Size(60, 13)
        Me.lblProxyPass.TabIndex = 4
        Me.lblProxyPass.Text = "Heslo:"
        '
        'txtProxyPass
        '
        Me.txtProxyPass.Location = New System.Drawing.Point(72, 71)
        Me.txtProxyPass.Name = "txtProxyPass"
        Me.txtProxyPass.Size = New System.Drawing.Size(225, 20)
        Me.txtProxyPass.TabIndex = 5
        Me.txtProxyPass.UseSystemPasswordChar = True
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(150, 151)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(83, 25)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "Otestovat"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(239, 151)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(83, 25)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Zrušit"
        '
        'testconnect
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(334, 188)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.grpProxy)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "testconnect"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Test připojení"
        Me.grpProxy.ResumeLayout(False)
        Me.grpProxy.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents grpProxy As System.Windows.Forms.GroupBox
    Friend WithEvents lblProxyServer As System.Windows.Forms.Label
    Friend WithEvents txtProxyServer As System.Windows.Forms.TextBox
    Friend WithEvents lblProxyJmeno As System.Windows.Forms.Label
    Friend WithEvents txtProxyJmeno As System.Windows.Forms.TextBox
    Friend WithEvents lblProxyPass As System.Windows.Forms.Label
    Friend WithEvents txtProxyPass As System.Windows.Forms.TextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
