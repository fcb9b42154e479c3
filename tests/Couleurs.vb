Imports SOLRIVEL

' L'onglet 4 : ses rangées en cinq colonnes dans chaque mode, et le passage d'un mode à l'autre.
Public Class Couleurs

    ''' <summary>
    ''' Each row's Left values must be exactly 10, 74, 126, 176 and 335. They are compared as one
    ''' joined string, so a failure shows every position at once.
    ''' </summary>
    Shared Sub Colonnes(ByVal ParamArray Rangee() As Control)
        Dim X = Rangee.Select(Function(C) C.Left).ToArray()
        Assert.Equal("10 74 126 176 335", String.Join(" ", X))
    End Sub

    <Fact>
    Public Sub ChaqueModeRangeSesControlesEnCinqColonnes()
        Dim F = Formulaire()
        F.OngletsST.SelectedTab = F.TabPage4
        ' Repondre clicks No in any message box the mode change raises, or the box's only button
        ' if it has no No button.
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
        ' Answering Yes to the single question converts the values. Red semi-automatic 0.4 becomes
        ' offset -90 with gamma 1 and gain 1. Green 2.5 becomes gamma 2.5 with offset 0.
        Dim Questions = Repondre(DialogResult.Yes, Sub() F.CBCorrectionCouleurs.SelectedItem = "2-Correction manuelle")
        Assert.Equal(1, Questions.Count)
        Assert.Equal(-90D, F.DecalRP.Value)
        Assert.Equal(1D, F.GammaRP.Value)
        Assert.Equal(1D, F.GainRP.Value)
        Assert.Equal(2.5D, F.GammaGP.Value)
        Assert.Equal(0D, F.DecalGP.Value)
        ' This edit is made while in manual mode. The switch back still yields 0.4 and 2.5, so the
        ' earlier semi-automatic values return and this later value is not kept.
        F.SemiAutoRP.Value = 1D
        Repondre(DialogResult.Yes, Sub() F.CBCorrectionCouleurs.SelectedItem = "1-Correction semi-automatique")
        Assert.Equal(0.4D, F.SemiAutoRP.Value)
        Assert.Equal(2.5D, F.SemiAutoGP.Value)
    End Sub

    <Fact>
    Public Sub LesBoutonsRemettentAuNeutreEtRecopientLeReglageFinal()
        Dim F = Formulaire()
        F.OngletsST.SelectedTab = F.TabPage4
        Repondre(DialogResult.No, Sub() F.CBCorrectionCouleurs.SelectedItem = "2-Correction manuelle")
        F.GammaRR.Value = 2.5D
        F.DecalGR.Value = -40D
        ' Each _R button resets only its own value to neutral. Gamma goes to 1 with its trackbar
        ' at 100, and the offset goes to 0 with its trackbar at 0.
        Cliquer(F.GammaRR_R)
        Cliquer(F.DecalGR_R)
        Assert.Equal("1 100 0 0", F.GammaRR.Value & " " & F.GammaRR_TrackBar.Value & " " & F.DecalGR.Value & " " & F.DecalGR_TrackBar.Value)
        F.GainBP.Value = 2D
        F.SemiAutoBP.Value = 2D
        F.SatP.Value = 1.5D
        ' Neutre_P brings GainBP from 2 to 1 and SatP from 1.5 to 1, but leaves SemiAutoBP at 2.
        Repondre(DialogResult.Yes, Sub() Cliquer(F.Neutre_P))
        Assert.Equal("1 2 1", F.GainBP.Value & " " & F.SemiAutoBP.Value & " " & F.SatP.Value)
        F.GammaGR.Value = 2D
        F.SemiAutoBR.Value = 3D
        F.LumR.Value = 20D
        ' Recopie copies R into P: GammaGR 2 gives GammaGP 2, SemiAutoBR 3 gives SemiAutoBP 3, and
        ' LumR 20 gives LumP 20.
        Repondre(DialogResult.Yes, Sub() Cliquer(F.Recopie))
        Assert.Equal("2 3 20", F.GammaGP.Value & " " & F.SemiAutoBP.Value & " " & F.LumP.Value)
        ' Neutre_R brings GammaGR back to 1 and LumR back to 0, but keeps SemiAutoBR at 3.
        Repondre(DialogResult.Yes, Sub() Cliquer(F.Neutre_R))
        Assert.Equal("1 3 0", F.GammaGR.Value & " " & F.SemiAutoBR.Value & " " & F.LumR.Value)
    End Sub

End Class
