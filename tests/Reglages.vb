Imports System.IO
Imports SOLRIVEL

' Les fichiers de paramètres .ST : ce sont des copies du fichier de My.Settings, que le programme recharge.
Public Class Reglages

    ''' <summary>
    ''' The program's default settings object, shared with the running form, so every value set and
    ''' saved here carries over into later tests.
    ''' </summary>
    Shared ReadOnly Reglage As SOLRIVEL.My.MySettings = SOLRIVEL.My.MySettings.Default

    ' Un .ST enregistré avec le film et le type « 1-EntrelaceBFF », puis d'autres valeurs en cours.
    Shared Function FichierST() As String
        Dim ST = Path.Combine(Path.GetTempPath(), "reglages.ST")
        Reglage.FichierBrut = Film
        Reglage.Type = "1-EntrelaceBFF"
        Reglage.Save()
        ' The copy is taken just after Save, so it holds the values just written. True overwrites
        ' a .ST left by an earlier run.
        File.Copy(VD_link.FichierConfig(), ST, True)
        Reglage.FichierBrut = ""
        Reglage.Type = "3-Progressif"
        Reglage.Save()
        Return ST
    End Function

    <Fact>
    Public Sub FichierConfigNommeLeFichierQueMySettingsEcrit()
        Formulaire()
        ' An unusual value that can only be found in the file FichierConfig names if that is the
        ' file Save writes. It is set back to "18" afterwards for later tests.
        Reglage.Vfilm = "16.6667"
        Reglage.Save()
        Assert.Contains("<value>16.6667</value>", File.ReadAllText(VD_link.FichierConfig()))
        Reglage.Vfilm = "18"
        Reglage.Save()
    End Sub

    <Fact>
    Public Sub UnSTChoisiDansLaBoiteRemplaceLesParametres()
        Dim F = Formulaire()
        Dim ST = FichierST()
        ' Choosing the .ST in the file box must raise exactly one question, answered Yes.
        Dim Questions = Repondre(DialogResult.Yes, Sub() Choisir(ST, Sub() Cliquer(F.TBFichBrut)))
        Assert.Equal(1, Questions.Count)
        Assert.Equal("1-EntrelaceBFF", Reglage.Type)
        Assert.Equal(Film, F.TBFichBrut.Text)
        ' The ini holds the number before the dash of "1-EntrelaceBFF".
        Assert.Equal("Global Type = 1", Ligne("StudioTransfert.ini", "Type"))
    End Sub

    <Fact>
    Public Sub UnSTEnArgumentRemplaceLesParametresAuDemarrage()
        Formulaire()
        Dim ST = FichierST()
        ' The ini is deleted so that, when it reappears, it shows the second program wrote it.
        File.Delete(Path.Combine(Travail, "StudioTransfert.ini"))
        ' Starts a second copy of the program under mono, with the .ST as its argument. Both paths
        ' are quoted in case they contain spaces.
        Dim Programme = Process.Start("mono", """" & Path.Combine(Application.StartupPath, "SOLRIVEL.exe") & """ """ & ST & """")
        Try
            Assert.True(Attendre(Function() File.Exists(Path.Combine(Travail, "StudioTransfert.ini")) AndAlso Ligne("StudioTransfert.ini", "FichierBrut") = "Global FichierBrut = """ & Film & """", 30), "StudioTransfert.ini n'a pas le film du .ST")
            Assert.Equal("Global Type = 1", Ligne("StudioTransfert.ini", "Type"))
        Finally
            ' Kill runs in Finally, so the second program is stopped even when an assertion fails.
            Programme.Kill()
        End Try
    End Sub

End Class
