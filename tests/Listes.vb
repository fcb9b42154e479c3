Imports SOLRIVEL

' Les choix des listes déroulantes arrivent dans My.Settings, puis dans StudioTransfert.ini.
Public Class Listes

    <Fact>
    Public Sub UnChoixDeLOnglet2ReecritStudioTransfertIni()
        Dim F = Formulaire()
        F.OngletsST.SelectedTab = F.TabPage2
        ' 29.97 is written as the fraction 30000/1001.
        F.CBVtv.SelectedItem = "29.97"
        Assert.Equal("Global NumVtv = 30000", Ligne("StudioTransfert.ini", "NumVtv"))
        Assert.Equal("Global DenomVtv = 1001", Ligne("StudioTransfert.ini", "DenomVtv"))
        F.CBCouleur.SelectedItem = "2-N & B"
        F.CBArgentiqueVideo.SelectedItem = "4-Video"
        ' The values checked are ini codes, not list prefixes: "2-N & B" is written as Couleur =
        ' 1. With a video source, the passes list is disabled, and Passe 0 and Methode 2 are
        ' written.
        IniContient("Vfilm = 25", "Couleur = 1", "Audio = 2", "Redresse = 4", "Passe = 0", "Methode = 2")
        Assert.False(F.CBPasses.Enabled)
        ' Going back to film in the stream enables the passes list again and writes Methode = 1.
        F.CBArgentiqueVideo.SelectedItem = "1-Argentique dans le flux"
        Assert.True(F.CBPasses.Enabled)
        Assert.Equal("Global Methode = 1", Ligne("StudioTransfert.ini", "Methode"))
    End Sub

    <Fact>
    Public Sub LesChoixActiventLeursCases()
        Dim F = Formulaire()
        F.OngletsST.SelectedTab = F.TabPage2
        F.CBAudio.SelectedItem = "2-Sonore"
        Assert.True(F.TBDecalageAudio.Enabled)
        F.CBAudio.SelectedItem = "1-Muet"
        Assert.False(F.TBDecalageAudio.Enabled)
        F.OngletsST.SelectedTab = F.TabPage3
        F.CBRecadre.SelectedItem = "1-Oui"
        Assert.True(F.TBHaut.Enabled And F.TBBas.Enabled And F.TBGauche.Enabled And F.TBDroite.Enabled)
        F.CBRecadre.SelectedItem = "2-Non"
        Assert.False(F.TBHaut.Enabled Or F.TBBas.Enabled Or F.TBGauche.Enabled Or F.TBDroite.Enabled)
        F.OngletsST.SelectedTab = F.TabPage5
        F.CBTraitement.SelectedItem = "2-Partiel"
        Assert.True(F.TBDebut.Enabled And F.TBFin.Enabled)
        F.CBTraitement.SelectedItem = "1-Total"
        Assert.False(F.TBDebut.Enabled Or F.TBFin.Enabled)
    End Sub

End Class
