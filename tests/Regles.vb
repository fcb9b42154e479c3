Imports System.IO
Imports SOLRIVEL

' Les règles sur lesquelles les travaux reposent : StudioTransfert.ini, sa lecture, les durées, les gains.
Public Class Regles

    Shared ReadOnly Reglage As SOLRIVEL.My.MySettings = SOLRIVEL.My.MySettings.Default

    <Fact>
    Public Sub UpdateINIEcritCodesEtNombresPointes()
        Formulaire()
        Dim Ini = Path.Combine(Travail, "StudioTransfert.ini")
        File.Delete(Ini)
        ' Given a path that ends in .ST, UpdateINI leaves the deleted ini absent.
        VD_link.UpdateINI("/films/reglages.ST")
        Assert.False(File.Exists(Ini), "un .ST réécrit StudioTransfert.ini")
        ' Restaure is kept so it can be restored, because the shared settings outlive this test.
        Dim Restaure = Reglage.Restaure
        Reglage.Interpolation = "3-InterFrame"
        Reglage.Restaure = ""
        Reglage.GammaRP = 1.25D
        ' Each setting is written as its code: "3-InterFrame" becomes 3, and an empty Restaure is
        ' expected as 1. The decimal 1.25 is written with a point and two spaces after "=".
        VD_link.UpdateINI(Film)
        ' Restored before the assertions, so a failure does not leave the setting changed.
        Reglage.Restaure = Restaure
        Assert.Equal("Global Interpolation = 3", Ligne("StudioTransfert.ini", "Interpolation"))
        Assert.Equal("Global Restaure = 1", Ligne("StudioTransfert.ini", "Restaure"))
        Assert.Equal("Global GammaRP =  1.25", Ligne("StudioTransfert.ini", "GammaRP"))
    End Sub

    <Fact>
    Public Sub LectureFichierPrendLaDerniereLigneAvantLaLigneVide()
        Dim Fichier = Path.GetTempFileName()
        File.WriteAllLines(Fichier, {"Global Haut = 1", "Global HautClip = 2", "Global Bas = 3", "", "Global Gauche = 4"})
        ' "Haut" also matches "HautClip", and the last match before the blank line wins, giving "
        ' 2". Values keep the space that follows "=".
        Assert.Equal(" 2", VD_link.LectureFichier(Fichier, "Haut"))
        ' The trailing space in "Haut " stops it matching "HautClip", so only the first line
        ' answers.
        Assert.Equal(" 1", VD_link.LectureFichier(Fichier, "Haut "))
        ' Lines after the blank line are not read, so an absent key, a key past the blank line and
        ' a missing file all give "".
        Assert.Equal("", VD_link.LectureFichier(Fichier, "Gauche"))
        Assert.Equal("", VD_link.LectureFichier(Fichier, "Droite"))
        Assert.Equal("", VD_link.LectureFichier(Fichier & ".absent", "Haut"))
    End Sub

    <Fact>
    Public Sub LectureSTINIReecritChaqueLigneUneFois()
        Dim Fichier = Path.GetTempFileName()
        File.WriteAllLines(Fichier, {"Global Haut = 1", "Global Bas = 3"})
        ' LectureSTINI shows one OK dialog for each line, two here, and leaves the text of the
        ' file as it was.
        Assert.Equal(2, Repondre(DialogResult.OK, Sub() VD_link.LectureSTINI(Fichier)).Count)
        Assert.Equal("Global Haut = 1|Global Bas = 3", String.Join("|", File.ReadAllLines(Fichier)))
    End Sub

    <Fact>
    Public Sub ConvertirSecondesDecoupeEnJoursHeuresMinutesSecondes()
        ' Zero is a special case. 3725 is 3600 + 120 + 5, and with no days the result starts with
        ' a space.
        Assert.Equal("Instantané", VD_link.ConvertirSecondes(0))
        Assert.Equal(" 1 heure 2 minutes 5 secondes", VD_link.ConvertirSecondes(3725))
        ' 90061 is 86400 + 3600 + 60 + 1, so every unit takes its singular form.
        Assert.Equal("1 jour 1 heure 1 minute 1 seconde", VD_link.ConvertirSecondes(90061))
        ' 172802 is 2 × 86400 + 2. The zero hours and minutes leave only their spaces behind.
        Assert.Equal("2 jours   2 secondes", VD_link.ConvertirSecondes(172802))
    End Sub

    <Fact>
    Public Sub AjusteGainMinMaxRameneUnGainDejaReglé()
        Dim F = Formulaire()
        F.GainRR.Value = 5D
        ' Lowering the maximum to 3 pulls the value of 5 down to 3, and the trackbar shows 100
        ' times the value, 300. The maximum of 6 and the value of 1 are then put back.
        F.AjusteGainMinMax(3, 0)
        Assert.Equal("3 300", F.GainRR.Value & " " & F.GainRR_TrackBar.Value)
        F.AjusteGainMinMax(6, 0)
        F.GainRR.Value = 1D
    End Sub

End Class
