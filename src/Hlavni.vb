Imports System.Net
Imports System.IO
Imports System.Security
Imports System.Runtime.InteropServices
Imports System.Globalization


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Hlavni
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The checkbox and label are declared WithEvents, so any Handles clauses on this form can bind
    ''' to their events.
    ''' </summary>
    Friend WithEvents chkProxy As System.Windows.Forms.CheckBox
    Friend WithEvents lblError As System.Windows.Forms.Label

    Dim Point As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' JmenoProgramu must stay declared above the Link fields. Field initializers run in
    ''' declaration order, and those fields concatenate this name when the form is constructed.
    ''' </summary>
    Public JmenoProgramu As String = "EviNor"
    Public JmenoSlozkyProgramu As String = "EviNor32"
    Public JmenoSouboruProOmezenouVerzi As String = "EviStart"
    Public PouzivanyJazyk As String
    Public CisloProgresiku As Integer

    Public objWriter As System.IO.StreamWriter

    Public DetailedInfo As String
    Public WindowsVersion As String
    Public ServicePack As String = Environment.OSVersion.ServicePack
    ''' <summary>
    ''' Marshal.SizeOf(IntPtr) is the pointer size in bytes, so this gives 4 * 8 = 32 in a 32-bit
    ''' process and 8 * 8 = 64 in a 64-bit process. It reflects the running process, not necessarily
    ''' the operating system.
    ''' </summary>
    Public Architektura As Integer = System.Runtime.InteropServices.Marshal.SizeOf(GetType(IntPtr)) * 8
    Public PouzitaArchitektura As Integer
    ''' <summary>
    ''' This is the three-letter ISO code of the current culture, for example "ces" for Czech or
    ''' "eng" for English, captured once at construction.
    ''' </summary>
    Public CodeJazyku As String = CultureInfo.CurrentCulture.ThreeLetterISOLanguageName

    Public MamePDF As Boolean
    Public MameIE As Boolean
    Public MameSQL As Boolean
    Public MameProgram As Boolean

    ''' <summary>
    ''' These URLs are fixed when the form is created, so changing JmenoProgramu afterwards does not
    ''' change them.
    ''' </summary>
    Public LinkProgram_Full As String = "http://downloads.example/installer/" & JmenoProgramu & "/" & JmenoProgramu & "_full.exe"
    Public LinkProgram_Omez As String = "http://downloads.example/installer/" & JmenoProgramu & "/" & JmenoProgramu & "_omez.exe"
    Public LinkUninstall As String = "http://downloads.example/installer/" & JmenoProgramu & "/uninstall.exe"
    Public LinkDLL As String = "http://downloads.example/installer/" & JmenoProgramu & "/dll.exe"
    Public LinkMSSQL64 As String = "http://downloads.example/installer/MSSQL/mssql-x64.exe"
    Public LinkMSSQL86 As String = "http://downloads.example/installer/MSSQL/mssql-x86.exe"
    Public AktivniLinkMSSQL As String
    Public LinkPDF As String = "http://downloads.example/installer/acrobat/pdf.exe"
    Public LinkInternetExplorer As String = "http://downloads.example/installer/ie/ie9.exe"

    ''' <summary>
    ''' These display-text fields are not initialized here, so each reads as Nothing until it is
    ''' assigned.
    ''' </summary>
    Public Vitejte As String
    Public Zpusob As String
    Public Potrebne As String
    Public Downloading As String
    Public RestartNeed As String
    Public ErrorFolder As String
    Public NoConnect As String
    Public Install As String
    Public FControl As String
    Public Finish As String
    Public Dalsi As String
    Public Predchozi As String
    Public Stazeno As String
    Public UkoncitText As String
    Public ChybaPriStahovani As String
    Public Nainstalovano As String
    Public FinalTextForCHK As String
    Public FinalTextForCHK2 As String
    Public Instaluji As String
    Public CekamInstall As String
    Public DokoncenInstall As String

    Public ChybovaHlaska_ServicePack2 As String
    Public ChybovaHlaska_ServicePack3 As String

    Public FullInstall As Boolean
    Public CestaKInstalaci As String
    Public dlgResult As DialogResult

    ''' <summary>
    ''' These request, stream and buffer fields are instance fields rather than locals, so every
    ''' method on the form that uses them shares one set of transfer state.
    ''' </summary>
    Public WReq As System.Net.WebRequest
    Public WRes As System.Net.HttpWebResponse
    Public StreamW As System.IO.StreamWriter
    Public StreamR As System.IO.StreamReader
    Public StreamFile As System.IO.FileStream
    Public Delka As Long
    Public pozice As Long
    Public zbytek As Integer
    Public buffer() As Byte
    Public precteno As Integer
    Public last As Long = 0
    Public s() As String
    Public lastUpdate As DateTime

    Public ProxyServer As String
    Public ProxyJmeno As String
    Public ProxyPass As String
    Public MameProxy As Boolean

    ''' <summary>
    ''' Field initializers have already run when InitializeComponent creates the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws. When disposing is False, the managed components are left untouched.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
