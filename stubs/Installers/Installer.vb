' Stand-in for the installers on the download server: the PDF reader's (pdf.exe), Internet
' Explorer 9's (ie9.exe), SQL Server's (mssql-x86.exe, mssql-x64.exe), the program's full and
' restricted packages (EviNor_full.exe, EviNor_omez.exe) and dll.exe; and for the installed
' program itself (EviNor.exe, EviStart.exe). The same program is laid out under each name and
' does in small, in its working directory, what the one of that name does.
Imports System.IO
Imports Microsoft.Win32

Module Installer
    Sub Main()
        Dim Cesta As String = System.Reflection.Assembly.GetEntryAssembly().Location
        Dim Jmeno As String = Path.GetFileNameWithoutExtension(Cesta)
        Select Case Jmeno
            Case "pdf"
                Registry.LocalMachine.CreateSubKey("SOFTWARE\Adobe\Acrobat Reader").SetValue("Version", "stand-in")
            Case "ie9"
                Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Internet Explorer").SetValue("Version", "9")
            Case "mssql-x86", "mssql-x64"
                Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Microsoft SQL Server").SetValue("Installer", Jmeno)
            Case "EviNor_full"
                'Kompletní instalace: program a jeho datové soubory
                File.Copy(Cesta, "EviNor.exe", True)
                File.WriteAllText("EviNor.dat", "EviNor data" & Environment.NewLine)
            Case "EviNor_omez"
                'Omezená instalace: program bez datových souborů
                File.Copy(Cesta, "EviStart.exe", True)
            Case "dll"
                File.WriteAllBytes("EviNor.dll", New Byte() {77, 90})
            Case Else
                'Nainstalovaný program: zapíše, že byl spuštěn, a skončí
                File.AppendAllText(Path.Combine(Path.GetDirectoryName(Cesta), "spusteno.txt"), Jmeno & " started" & Environment.NewLine)
        End Select
    End Sub
End Module
