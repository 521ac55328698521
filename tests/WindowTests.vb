''' <summary>
''' Checks two window actions, answering each modal dialog through Odpovidej. The folder button
''' appends EviNor32 to the folder picked in PathDialog. The close panel asks first: No keeps the
''' wizard open with the answer in dlgResult, and Yes disposes it and logs the user's exit.
''' </summary>
Public Class WindowTests
    Inherits TestPruvodce

    <Fact>
    Public Sub FolderButtonPutsChosenFolderWithProgramFolderIntoPath()
        Dim Pruvodce As Hlavni = OtevriPruvodce()
        Pruvodce.nextWelcome.PerformClick()
        Dim Slozka As String = NovaSlozka()
        Pruvodce.PathDialog.SelectedPath = Slozka
        Odpovidej("OK")
        Pruvodce.btnPatch.PerformClick()
        Assert.Equal(Path.Combine(Slozka, "EviNor32"), Pruvodce.txtPatch.Text)
    End Sub

    <Fact>
    Public Sub ClosePanelAsksFirstAndClosesOnYesOnly()
        Dim Pruvodce As Hlavni = OtevriPruvodce()
        Odpovidej("No")
        Klikni(Pruvodce.vypnout)
        Assert.Equal(DialogResult.No, Pruvodce.dlgResult)
        Assert.True(Pruvodce.Visible)

        Odpovidej("Yes")
        Klikni(Pruvodce.vypnout)
        Assert.True(Pruvodce.IsDisposed)
        Assert.EndsWith("Instalace ukončena uživatelem" & Environment.NewLine, Log())
    End Sub
End Class
