Imports System.IO
Imports SOLRIVEL

' Le film brut et le répertoire des résultats, choisis dans leurs boîtes ; les chemins avec "/".
Public Class Chemins

    <Fact>
    Public Sub LeRepertoireChoisiFinitParUneBarreEtVaDansLesParametres()
        Dim F = Formulaire()
        Dim Dossier = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "resultats-st")).FullName
        ' Choisir only presses OK in a folder box on the folder already selected, so the folder
        ' must be preselected here.
        F.FolderBrowserDialog1.SelectedPath = Dossier
        Choisir(Dossier, Sub() Cliquer(F.TBRepertoireResultat))
        ' The chosen folder gains a trailing backslash, both in the text box and in My.Settings.
        Assert.Equal(Dossier & "\", F.TBRepertoireResultat.Text)
        Assert.Equal(Dossier & "\", SOLRIVEL.My.MySettings.Default.RepertoireResultat)
    End Sub

    <Fact>
    Public Sub LeFilmChoisiReecritStudioTransfertIniEtRevientAuPremierOnglet()
        Dim F = Formulaire()
        ' Tab 3 is selected first, so the check that choosing a film returns to tab 0 means
        ' something.
        F.OngletsST.SelectedTab = F.TabPage3
        Choisir(Film, Sub() Cliquer(F.TBFichBrut))
        Assert.Equal(Film, F.TBFichBrut.Text)
        Assert.Equal("Global FichierBrut = """ & Film & """", Ligne("StudioTransfert.ini", "FichierBrut"))
        ' FichierFinal must look like "bobine-" plus four digits, "-", two digits, "h", two digits
        ' and ".avi". The failure message shows the line that was actually written.
        Assert.True(Text.RegularExpressions.Regex.IsMatch(Ligne("StudioTransfert.ini", "FichierFinal"), "^Global FichierFinal = ""bobine-\d{4}-\d\dh\d\d\.avi""$"), Ligne("StudioTransfert.ini", "FichierFinal"))
        Assert.Equal(0, F.OngletsST.SelectedIndex)
        ' The clip name is not set at once, so Attendre polls it while pumping events, for up to
        ' ten seconds.
        Assert.True(Attendre(Function() F.TBParamNomClip.Text = "bobine.avi"), "nom du clip : " & F.TBParamNomClip.Text)
    End Sub

    ''' <summary>
    ''' Either separator cuts the path. With no separator, or a trailing one, the name is empty. The
    ''' extension is the text after the last dot, or empty when there is no dot.
    ''' </summary>
    <Fact>
    Public Sub LesDeuxSeparateursDecoupentLeChemin()
        Assert.Equal("film.avi", VD_link.ExtractFileName("/home/moi/film.avi"))
        Assert.Equal("film.avi", VD_link.ExtractFileName("C:\films\film.avi"))
        Assert.Equal("", VD_link.ExtractFileName("film.avi"))
        Assert.Equal("", VD_link.ExtractFileName("/home/moi/"))
        Assert.Equal("", VD_link.ExtractFileExt("/home/moi/film"))
        Assert.Equal("ST", VD_link.ExtractFileExt("/home/moi/film.x.ST"))
    End Sub

End Class
