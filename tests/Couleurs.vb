Imports SOLRIVEL

' L'onglet 4 : ses rangées en cinq colonnes dans chaque mode, et le passage d'un mode à l'autre.
Public Class Couleurs

    Shared Sub Colonnes(ByVal ParamArray Rangee() As Control)
        Dim X = Rangee.Select(Function(C) C.Left).ToArray()
        Assert.Equal("10 74 126 176 335", String.Join(" ", X))
    End Sub

    <Fact>
    Public Sub ChaqueModeRangeSesControlesEnCinqColonnes()
        Dim F = Formulaire()
        F.OngletsST.SelectedTab = F.TabPage4
        Repondre(DialogResult.No, Sub() F.CBCorrectionCouleurs.SelectedItem = "1-Correction semi-automatique")
        Colonnes(F.LabelSARouge, F.SemiAutoRP, F.SemiAutoRR, F.SemiAutoRR_TrackBar, F.SemiAutoRR_R)
        Colonnes(F.LabelSat, F.SatP, F.SatR, F.Sat_TrackBar, F.SatR_R)
        Repondre(DialogResult.No, Sub() F.CBCorrectionCouleurs.SelectedItem = "2-Correction manuelle")
        Colonnes(F.LabelGammaB, F.GammaBP, F.GammaBR, F.GammaBR_TrackBar, F.GammaBR_R)
        Colonnes(F.LabelLum, F.LumP, F.LumR, F.Lum_TrackBar, F.LumR_R)
    End Sub

    <Fact>
    Public Sub LeChangementDeModeConvertitLesValeurs()
        Dim F = Formulaire()
        F.OngletsST.SelectedTab = F.TabPage4
        Repondre(DialogResult.No, Sub() F.CBCorrectionCouleurs.SelectedItem = "1-Correction semi-automatique")
        F.SemiAutoRP.Value = 0.4D
        F.SemiAutoGP.Value = 2.5D
        Dim Questions = Repondre(DialogResult.Yes, Sub() F.CBCorrectionCouleurs.SelectedItem = "2-Correction manuelle")
        Assert.Equal(1, Questions.Count)
        Assert.Equal(-90D, F.DecalRP.Value)
        Assert.Equal(1D, F.GammaRP.Value)
        Assert.Equal(1D, F.GainRP.Value)
        Assert.Equal(2.5D, F.GammaGP.Value)
        Assert.Equal(0D, F.DecalGP.Value)
        F.SemiAutoRP.Value = 1D
        Repondre(DialogResult.Yes, Sub() F.CBCorrectionCouleurs.SelectedItem = "1-Correction semi-automatique")
        Assert.Equal(0.4D, F.SemiAutoRP.Value)
        Assert.Equal(2.5D, F.SemiAutoGP.Value)
    End Sub

End Class
