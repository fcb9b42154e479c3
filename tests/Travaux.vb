Imports System.IO
Imports SOLRIVEL

' Les travaux que le programme confie à VirtualDub : aperçu, analyse de l'entrelacement, marges, traitement, fermeture.
Public Class Travaux

    ' Le film de tests/data choisi dans la boîte du premier chemin, comme le ferait l'utilisateur, et son aperçu en cours.
    ' Le programme arrête l'aperçu d'avant sans attendre sa fin : s'il n'a pu le relancer, l'utilisateur clique APERCU.
    Shared Function AvecLeFilm() As StudioTransfert
        Dim F = Formulaire()
        ' Or evaluates both tests. The film is chosen only when the form or the setting lacks it,
        ' so repeated calls do not reopen the box.
        If F.TBFichBrut.Text <> Film Or SOLRIVEL.My.MySettings.Default.FichierBrut <> Film Then Choisir(Film, Sub() Cliquer(F.TBFichBrut))
        ' Choosing the film stops the earlier preview without waiting. This pause lets that exit
        ' show in HasExited before the check below.
        Pomper(1000)
        ' The process is Nothing if no preview has been started yet.
        If VD_link.ApplicationProcessApercu Is Nothing OrElse VD_link.ApplicationProcessApercu.HasExited Then Cliquer(F.BTApercuSauv)
        Assert.True(Attendre(Function() Not VD_link.ApplicationProcessApercu.HasExited), "pas d'aperçu en cours")
        Return F
    End Function

    <Fact>
    Public Sub LApercuRemplitLesDeuxPanneauxDuClip()
        Dim F = AvecLeFilm()
        F.OngletsST.SelectedTab = F.TabPage2
        F.CBArgentiqueVideo.SelectedItem = "1-Argentique dans le flux"
        F.CBVfilm.SelectedItem = "18"
        ' Both fields are polled together with And. The expected text uses a comma decimal, so a
        ' choice of 18 shows as "18,00 images/s".
        Assert.True(Attendre(Function() F.TBParamVitesseCapteur.Text = "18,00 images/s" And F.TBParamImagesClip.Text = "3"), "clip : " & F.TBParamVitesseCapteur.Text & " " & F.TBParamImagesClip.Text)
        ' The second tab repeats the clip values in its own fields.
        F.OngletsST.SelectedTab = F.TabPage3
        Assert.Equal("bobine.avi", F.TBParamNomClip2.Text)
        Assert.Equal("0,03 Mo", F.TBParamTailleClip2.Text)
        Assert.Equal("18,00 images/s", F.TBParamVitesseCapteur2.Text)
        Assert.Equal("25,00 images/s", F.TBParamVitesseCapture2.Text)
        Assert.Equal("3", F.TBParamImagesClip2.Text)
        ' 3 images at 25 images/s last about 0.12 s, which shows as "Instantané", the same text
        ' ConvertirSecondes gives for 0.
        Assert.Equal("Instantané", F.TBParamDureeClip2.Text)
        ' The test film measures 64 × 48 pixels, and each figure begins with a space.
        Assert.Equal(" 48 pixels", F.TBParamHauteurClip2.Text)
        Assert.Equal(" 64 pixels", F.TBParamLargeurClip2.Text)
    End Sub

    <Fact>
    Public Sub LAnalyseDonneLEntrelacementEtCacheLeBouton()
        Dim F = AvecLeFilm()
        F.OngletsST.SelectedTab = F.TabPage2
        Repondre(DialogResult.Yes, Sub() Cliquer(F.BTEntrelacement))
        ' The Analyse button hides once the analysis has ended, and only then is the result
        ' expected.
        Assert.True(Attendre(Function() Not F.BTEntrelacement.Visible), "le bouton Analyse reste")
        Assert.True(Attendre(Function() F.TBParamEntrelace.Text = " Progressif"), "entrelacement : " & F.TBParamEntrelace.Text)
    End Sub

    <Fact>
    Public Sub LesMargesAutomatiquesRemplissentLeRecadrage()
        Dim F = AvecLeFilm()
        F.OngletsST.SelectedTab = F.TabPage3
        Repondre(DialogResult.Yes, Sub() Cliquer(F.BTRecadreAuto))
        ' The four fields are joined: top " 4", bottom " 6", left " 8", right " 2".
        Assert.Equal(" 4 6 8 2", F.TBHaut.Text & F.TBBas.Text & F.TBGauche.Text & F.TBDroite.Text)
        Assert.Equal("1-Oui", F.CBRecadre.Text)
        Assert.Equal("Global Recadre = 1", Ligne("StudioTransfert.ini", "Recadre"))
        ' Recadre is stored as its code 1, and Gauche with two spaces after "=".
        Assert.Equal("Global Gauche =  8", Ligne("StudioTransfert.ini", "Gauche"))
    End Sub

    <Fact>
    Public Sub LeTraitementPoseLeFilmFinalEtSesReglagesDansLeRepertoire()
        Dim F = AvecLeFilm()
        Dim Dossier = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "traites-st")).FullName
        F.TBRepertoireResultat.Text = Dossier & "\"
        Dim Messages = Repondre(DialogResult.Yes, Sub() Cliquer(F.BTTraitement))
        ' Two messages are expected: the xVid question, answered Yes, and the end report with its
        ' duration.
        Assert.Equal(2, Messages.Count)
        Assert.Contains("en codage xVid ?", Messages(0))
        Assert.Contains("Fin du traitement.", Messages(1))
        Assert.Contains("Durée du traitement : Instantané", Messages(1))
        ' Single requires exactly one bobine-*.avi in the folder.
        Dim Final = Directory.GetFiles(Dossier, "bobine-*.avi").Single()
        ' The final film must be the same size as the source film.
        Assert.Equal(New FileInfo(Film).Length, New FileInfo(Final).Length)
        ' The .ST saved beside the film names the source film.
        Assert.Contains("<value>" & Film & "</value>", File.ReadAllText(Directory.GetFiles(Dossier, "bobine-*.ST").Single()))
        Assert.Equal("Pas de traitement en cours.", F.LabelTraitement.Text)
    End Sub

    <Fact>
    Public Sub UnFilmIlisibleDonneLeCodeDErreur()
        Dim F = AvecLeFilm()
        Dim Illisible = Path.Combine(Path.GetTempPath(), "illisible.avi")
        File.WriteAllText(Illisible, "pas un film")
        F.TBFichBrut.Text = Illisible
        SOLRIVEL.My.MySettings.Default.FichierBrut = Illisible
        ' The unreadable file is treated as the film. The settings are put back before the
        ' assertion, so a failure still leaves the real film for later tests.
        Dim Messages = Repondre(DialogResult.Yes, Sub() Cliquer(F.BTTraitement))
        F.TBFichBrut.Text = Film
        SOLRIVEL.My.MySettings.Default.FichierBrut = Film
        Assert.Contains("Le code erreur est  1.", Messages.Last())
    End Sub

End Class

''' <summary>
''' Programme runs this class last, because closing the form ends both the preview and the form the
''' other tests reuse.
''' </summary>
Public Class Fermeture

    <Fact>
    Public Sub FermerLaFenetreArreteLApercu()
        Dim F = Travaux.AvecLeFilm()
        ' The process is held before Close, so the wait below watches this same preview.
        Dim Apercu As Process = VD_link.ApplicationProcessApercu
        F.Close()
        Assert.True(Attendre(Function() Apercu.HasExited), "l'aperçu tourne encore")
        Assert.False(F.Visible)
    End Sub

End Class
