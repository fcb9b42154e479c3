' Event handlers for the processing and colour tabs of the transfer form. They enable or disable
' fields from the settings, store choices, and then call VD_link.ApercuSauvegarde with a short
' label, or VD_link.UpdateINI with the raw file path. MAJ_OngletCouleurs switches between the
' semi-automatic and manual colour layouts. It uses CorrectionCouleursActive to remember the
' previous mode, so values are converted only on a real switch, and then places the rows through
' the Affiche helpers. Two helpers copy values between the numeric fields and their trackbars
' using fixed scale factors.
Imports System.Drawing
Imports System.Math
Partial Public Class StudioTransfert
    Inherits System.Windows.Forms.Form

#Region "Onglet 5-Traitement"
    Private Sub BTTraitement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTraitement.Click
        ' The raw file path is written to FichierBrut after the ApercuSauvegarde call and before
        ' TraitementFilm starts.
        VD_link.ApercuSauvegarde("Traitement")
        My.MySettings.Default.FichierBrut = TBFichBrut.Text
        VD_link.TraitementFilm()
    End Sub
    Private Sub CBTraitement_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBTraitement.SelectedIndexChanged
        ' The test reads My.Settings.Traitement, not CBTraitement.Text, so the start and end boxes
        ' follow whatever that setting holds when the event fires; only the exact text "2-Partiel"
        ' enables them.
        TBDebut.Enabled = My.Settings.Traitement = "2-Partiel"
        TBFin.Enabled = My.Settings.Traitement = "2-Partiel"
    End Sub
    Private Sub CBFormatImage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBFormatImage.SelectedIndexChanged
        VD_link.ApercuSauvegarde("Change format")
    End Sub
    Private Sub CBRecadre_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBRecadre.SelectedIndexChanged
        ' The four crop margins are editable only when the Recadre setting is exactly "1-Oui"; any
        ' other value greys out all four.
        TBHaut.Enabled = My.Settings.Recadre = "1-Oui"
        TBBas.Enabled = My.Settings.Recadre = "1-Oui"
        TBGauche.Enabled = My.Settings.Recadre = "1-Oui"
        TBDroite.Enabled = My.Settings.Recadre = "1-Oui"
        VD_link.ApercuSauvegarde("Recadre l'image")
    End Sub
    Private Sub CBRestaure_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBRestaure.SelectedIndexChanged
        VD_link.ApercuSauvegarde("Restaure proportions")
    End Sub
    Private Sub CBRedresse_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBRedresse.SelectedIndexChanged
        VD_link.ApercuSauvegarde("Change format")
    End Sub
    Private Sub CBArgentiqueVideo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBArgentiqueVideo.SelectedIndexChanged
        ' The rate list is emptied and refilled on every change. If the text matches no case, the
        ' list stays empty and Methode keeps its previous value.
        CBVfilm.Items.Clear()
        Select Case CBArgentiqueVideo.Text
            Case "1-Argentique dans le flux"
                ' The first two film modes share the six-rate list and the "1-Flux" method; only
                ' "3-Argentique asservi" and video use "2-Asservi".
                CBVfilm.Items.AddRange(New Object() {"16", "16.6667", "18", "24", "25", "29.97"})
                My.Settings.Methode = "1-Flux"
            Case "2-Argentique < 8 i/s"
                CBVfilm.Items.AddRange(New Object() {"16", "16.6667", "18", "24", "25", "29.97"})
                My.Settings.Methode = "1-Flux"
            Case "3-Argentique asservi"
                CBVfilm.Items.AddRange(New Object() {"16", "16.6667", "18", "24", "25", "29.97"})
                My.Settings.Methode = "2-Asservi"
            Case "4-Video"
                ' Video offers only 25 and 29.97 and also forces colour, sound, the Redresse
                ' choice and pass 0.
                CBVfilm.Items.AddRange(New Object() {"25", "29.97"})
                CBVfilm.Text = "25"
                My.Settings.Methode = "2-Asservi"
                CBCouleur.Text = "1-Couleur"
                CBAudio.Text = "2-Sonore"
                CBRedresse.Text = "4-Non"
                My.MySettings.Default.Passe = 0
        End Select
        ' This runs for every case, video included, so the rate text finally shown is the stored
        ' Vfilm setting.
        CBVfilm.Text = My.Settings.Vfilm
        ' For video the passes combo is locked to "0-Passes 1 & 2"; in the other modes it is
        ' enabled and its current text is kept.
        CBPasses.Enabled = Not (CBArgentiqueVideo.Text = "4-Video")
        CBPasses.Text = IIf(CBArgentiqueVideo.Text = "4-Video", "0-Passes 1 & 2", CBPasses.Text)
        VD_link.ApercuSauvegarde("Argentique/Video")
    End Sub
    Private Sub CBInterpolation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBInterpolation.SelectedIndexChanged
        VD_link.UpdateINI(TBFichBrut.Text)
    End Sub
#End Region


#Region "Onglet 6-BàR Semi"
    'Appliquer les valeurs de Semi Auto au Réglage : Il est de nouveau possible de modifier manuellement les valeurs avec Semi Auto.
    Private Sub SemiAutoBR_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemiAutoBR_R.Click
        ' 1 in the numeric field matches 100 on the trackbar, the same ×100 scale used by
        ' MAJ_ValeursOnglet4.
        SemiAutoBR.Value = 1
        SemiAutoBR_TrackBar.Value = 100
        VD_link.ApercuSauvegarde("SemiAutoB R")
    End Sub

    ''' <summary>
    ''' Pushes the final (R) numeric values onto their trackbars. Semi-auto, gain and gamma are
    ''' scaled ×100, saturation and contrast ×10, and offset, brightness, balance and histogram are
    ''' copied 1:1; e.g. GainRR 1.25 gives 125 and SatR 1.5 gives 15. TrackBar.Value throws if the
    ''' scaled value lies outside the bar's range.
    ''' </summary>
    Private Sub MAJ_ValeursOnglet4()
        'Mise à jour du trackbar Couleurs
        SemiAutoRR_TrackBar.Value = SemiAutoRR.Value * 100
        SemiAutoGR_TrackBar.Value = SemiAutoGR.Value * 100
        SemiAutoBR_TrackBar.Value = SemiAutoBR.Value * 100
        GainRR_TrackBar.Value = GainRR.Value * 100
        GainGR_TrackBar.Value = GainGR.Value * 100
        GainBR_TrackBar.Value = GainBR.Value * 100
        DecalRR_TrackBar.Value = DecalRR.Value
        DecalGR_TrackBar.Value = DecalGR.Value
        DecalBR_TrackBar.Value = DecalBR.Value
        GammaRR_TrackBar.Value = GammaRR.Value * 100
        GammaGR_TrackBar.Value = GammaGR.Value * 100
        GammaBR_TrackBar.Value = GammaBR.Value * 100
        Sat_TrackBar.Value = SatR.Value * 10
        Cont_TrackBar.Value = ContR.Value * 10
        Lum_TrackBar.Value = LumR.Value
        BalanceR_TrackBar.Value = BalanceR.Value
        HistoR_TrackBar.Value = HistoR.Value
    End Sub
    ''' <summary>
    ''' Reverse of MAJ_ValeursOnglet4 with the same factors: trackbar 125 gives GainRR 1.25, and
    ''' Sat_TrackBar 15 gives SatR 1.5. Because the bars hold integers, the ×100 values move in
    ''' steps of 0.01 and the ×10 values in steps of 0.1.
    ''' </summary>
    Private Sub MAJ_ValeursOnglet4TrackBar()
        'Mise à jour du trackbar Couleurs
        SemiAutoRR.Value = SemiAutoRR_TrackBar.Value / 100
        SemiAutoGR.Value = SemiAutoGR_TrackBar.Value / 100
        SemiAutoBR.Value = SemiAutoBR_TrackBar.Value / 100
        GainRR.Value = GainRR_TrackBar.Value / 100
        GainGR.Value = GainGR_TrackBar.Value / 100
        GainBR.Value = GainBR_TrackBar.Value / 100
        DecalRR.Value = DecalRR_TrackBar.Value
        DecalGR.Value = DecalGR_TrackBar.Value
        DecalBR.Value = DecalBR_TrackBar.Value
        GammaRR.Value = GammaRR_TrackBar.Value / 100
        GammaGR.Value = GammaGR_TrackBar.Value / 100
        GammaBR.Value = GammaBR_TrackBar.Value / 100
        SatR.Value = Sat_TrackBar.Value / 10
        ContR.Value = Cont_TrackBar.Value / 10
        LumR.Value = Lum_TrackBar.Value
        BalanceR.Value = BalanceR_TrackBar.Value
        HistoR.Value = HistoR_TrackBar.Value
    End Sub
#End Region


#Region "Events de l'Onglet 3E-Infos"
    ''' <summary>
    ''' Loads the five help documents from the Documentation folder under the startup path, in this
    ''' order; an exception from one LoadFile stops the later ones. RichTextBoxCDC is reloaded later
    ''' by MAJ_OngletCouleurs to match the colour mode.
    ''' </summary>
    Private Sub AfficheDoc()
        RichTextBoxDFP.LoadFile(Application.StartupPath & "\Documentation\Documentation, fonctions et processus.rtf")
        RichTextBoxCSF.LoadFile(Application.StartupPath & "\Documentation\Caractéristiques du système et du film.rtf")
        RichTextBoxSGC.LoadFile(Application.StartupPath & "\Documentation\Géométrie et cadrage.rtf")
        RichTextBoxCDC.LoadFile(Application.StartupPath & "\Documentation\Correction manuelle.rtf")
        RichTextBoxNT.LoadFile(Application.StartupPath & "\Documentation\Nettoyage et traitement.rtf")
    End Sub

#End Region

#Region "Onglet 5-Couleurs"
    Private Sub Neutre_P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Neutre_P.Click
        ' Any answer other than Yes leaves all values untouched.
        If MsgBox("Voulez-vous remettre au neutre les données du Préréglage ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmation") = MsgBoxResult.Yes Then
            'Mise à jour du trackbar Couleurs
            BalanceP.Value = 0
            ' Neutral means 0 for additive values (balance, histogram, brightness) and 1 for
            ' multiplicative ones (saturation, contrast).
            HistoP.Value = 0
            SatP.Value = 1
            ContP.Value = 1
            LumP.Value = 0
            ' Only the channel set of the active mode is reset. The else branch covers every other
            ' combo text, including no correction and automatic, and resets gain to 1, offset to 0
            ' and gamma to 1.
            If CBCorrectionCouleurs.Text = "1-Correction semi-automatique" Then
                SemiAutoRP.Value = 1
                SemiAutoGP.Value = 1
                SemiAutoBP.Value = 1
            Else
                GainRP.Value = 1
                GainGP.Value = 1
                GainBP.Value = 1
                DecalRP.Value = 0
                DecalGP.Value = 0
                DecalBP.Value = 0
                GammaRP.Value = 1
                GammaGP.Value = 1
                GammaBP.Value = 1
            End If
            VD_link.ApercuSauvegarde("Ng P")
        End If
    End Sub
    Private Sub Neutre_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Neutre_R.Click
        ' Same reset as Neutre_P_Click, applied to the final (R) values instead of the preset (P)
        ' values; any answer other than Yes changes nothing.
        If MsgBox("Voulez-vous remettre au neutre les données du Réglage final ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmation") = MsgBoxResult.Yes Then
            'Mise à jour du trackbar Couleurs
            BalanceR.Value = 0
            HistoR.Value = 0
            SatR.Value = 1
            ContR.Value = 1
            LumR.Value = 0
            ' In semi-automatic mode the gain, offset and gamma R fields keep their values, and in
            ' the other modes the semi-auto multipliers keep theirs.
            If CBCorrectionCouleurs.Text = "1-Correction semi-automatique" Then
                SemiAutoRR.Value = 1
                SemiAutoGR.Value = 1
                SemiAutoBR.Value = 1
            Else
                GainRR.Value = 1
                GainGR.Value = 1
                GainBR.Value = 1
                DecalRR.Value = 0
                DecalGR.Value = 0
                DecalBR.Value = 0
                GammaRR.Value = 1
                GammaGR.Value = 1
                GammaBR.Value = 1
            End If
            VD_link.ApercuSauvegarde("Ng R")
        End If
    End Sub
    Private Sub Recopie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recopie.Click
        If MsgBox("Voulez-vous recopier vos données dans le Préréglage ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmation") = MsgBoxResult.Yes Then

            'Mise à jour du trackbar Couleurs
            ' Both the semi-automatic and the manual channels are copied whatever mode is active,
            ' unlike the neutral buttons.
            BalanceP.Value = BalanceR.Value : HistoP.Value = HistoR.Value : SatP.Value = SatR.Value : ContP.Value = ContR.Value : LumP.Value = LumR.Value
            SemiAutoRP.Value = SemiAutoRR.Value : GainRP.Value = GainRR.Value : DecalRP.Value = DecalRR.Value : GammaRP.Value = GammaRR.Value
            SemiAutoGP.Value = SemiAutoGR.Value : GainGP.Value = GainGR.Value : DecalGP.Value = DecalGR.Value : GammaGP.Value = GammaGR.Value
            SemiAutoBP.Value = SemiAutoBR.Value : GainBP.Value = GainBR.Value : DecalBP.Value = DecalBR.Value : GammaBP.Value = GammaBR.Value

            VD_link.ApercuSauvegarde("Recopie R vers P")
        End If
    End Sub
    Private Sub CBCorrectionCouleurs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBCorrectionCouleurs.SelectedIndexChanged
        ' Order matters here: UpdateINI runs first, then the layout switch, which may convert
        ' values between modes, and ApercuSauvegarde runs last.
        VD_link.UpdateINI(TBFichBrut.Text)
        MAJ_OngletCouleurs()
        VD_link.ApercuSauvegarde("Correction couleurs")
    End Sub
    Private Sub CBCorrectionCouleurs_Keydown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CBCorrectionCouleurs.KeyDown
        ' Every key is marked handled, so keys typed into the colour-mode combo are not processed
        ' by it.
        e.Handled = True
    End Sub
    Private Sub CBCorrectionCouleurs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CBCorrectionCouleurs.KeyPress
        ' Marking KeyPress handled stops typed characters from being entered into the combo's
        ' text.
        e.Handled = True
    End Sub

    Sub MAJ_OngletCouleurs()
        ' The first two cases change neither the layout nor CorrectionCouleursActive. Only exact
        ' texts match, so "1-Pas de correction" never falls into the semi-automatic case despite
        ' sharing the "1-" prefix.
        Select Case CBCorrectionCouleurs.Text
            Case "1-Pas de correction"
            Case "2-Correction automatique"
            Case "1-Correction semi-automatique"
                ' Values are converted only when coming from manual mode. Reselecting
                ' semi-automatic, or arriving from no or automatic correction, leaves them as they
                ' are.
                If CorrectionCouleursActive = "2-Correction manuelle" Then
                    ManuelVersAuto()
                End If
                RichTextBoxCDC.LoadFile(Application.StartupPath & "\Documentation\Correction semi-automatique.rtf")
                LabelTonalité.Visible = True
                LabelRGB.Visible = True
                ' Semi-auto layout: the three semi-auto rows at y 97, 126 and 155 (29 apart), the
                ' tonality block at 240, and balance at 324 with the histogram at 67.
                AfficheGDG(False, 1, 1, 1)
                AfficheBH(True, True, 324, 67)
                AfficheSCL(True, 240)
                AfficheSemiAuto(True, 97, 126, 155)
                ' Recording the mode here is what lets the next switch decide whether a conversion
                ' is needed.
                CorrectionCouleursActive = CBCorrectionCouleurs.Text
            Case "2-Correction manuelle"
                If CorrectionCouleursActive = "1-Correction semi-automatique" Then
                    AutoVersManuel()
                End If
                RichTextBoxCDC.LoadFile(Application.StartupPath & "\Documentation\Correction manuelle.rtf")
                LabelTonalité.Visible = True
                LabelRGB.Visible = True
                ' In manual mode balance and histogram are hidden, and AfficheBH also hides the
                ' neutral and copy buttons. Gain, offset and gamma take rows 107, 211 and 315 (104
                ' apart), and the tonality block moves to 420.
                AfficheBH(False, False, 1, 1)
                AfficheSCL(True, 420)
                AfficheGDG(True, 107, 211, 315)
                AfficheSemiAuto(False, 1, 1, 1)
                CorrectionCouleursActive = CBCorrectionCouleurs.Text
        End Select
    End Sub
    ''' <summary>
    ''' Parameters are untyped, so they are late-bound Objects. The neutral and copy buttons stay
    ''' visible while either balance or histogram is shown.
    ''' </summary>
    Sub AfficheBH(ByVal VraiFauxB, ByVal VraiFauxH, ByVal PosBalance, ByVal PosHisto)
        'Balance
        Neutre_P.Visible = VraiFauxB Or VraiFauxH
        Neutre_R.Visible = VraiFauxB Or VraiFauxH
        Recopie.Visible = VraiFauxB Or VraiFauxH

        BalanceP.Visible = VraiFauxB
        BalanceR.Visible = VraiFauxB
        BalanceR_R.Visible = VraiFauxB
        BalanceR_TrackBar.Visible = VraiFauxB

        LabelHisto.Visible = VraiFauxH
        HistoP.Visible = VraiFauxH
        HistoR.Visible = VraiFauxH
        HistoR_R.Visible = VraiFauxH
        HistoR_TrackBar.Visible = VraiFauxH

        ' 204 shows the automatic balance label and 324 the semi-automatic one; any other value,
        ' such as the 1 passed in manual mode, hides both.
        Select Case PosBalance
            Case 204
                LabelBalanceAuto.Visible = True
                LabelBalanceSemiAuto.Visible = False
                ' Labels sit 3 pixels below a row's y and trackbars 3 above it, so they line up
                ' with the numeric fields at PosBalance.
                LabelBalanceAuto.Location = New Point(PosLabel, PosBalance + 3)

            Case 324
                LabelBalanceAuto.Visible = False
                LabelBalanceSemiAuto.Visible = True
                LabelBalanceSemiAuto.Location = New Point(PosLabel, PosBalance + 3)

            Case Else
                LabelBalanceAuto.Visible = False
                LabelBalanceSemiAuto.Visible = False
        End Select
        BalanceP.Location = New Point(PosP, PosBalance)
        BalanceR.Location = New Point(PosR, PosBalance)
        BalanceR_TrackBar.Location = New Point(PosTrack, PosBalance - 3)
        BalanceR_R.Location = New Point(PosN, PosBalance)

        'Histogramme
        LabelHisto.Location = New Point(1, PosHisto + 3)
        HistoP.Location = New Point(PosP, PosHisto)
        HistoR.Location = New Point(PosR, PosHisto)
        HistoR_TrackBar.Location = New Point(PosTrack, PosHisto - 3)
        HistoR_R.Location = New Point(PosN, PosHisto)

    End Sub
    ''' <summary>
    ''' Shows or hides the saturation, contrast and brightness rows together and stacks them 28
    ''' pixels apart from PosSCL. For example, 240 puts contrast at 268, brightness at 296 and the
    ''' tonality label at 215.
    ''' </summary>
    Sub AfficheSCL(ByVal VraiFaux, ByVal PosSCL)
        LabelSat.Visible = VraiFaux
        SatP.Visible = VraiFaux
        SatR.Visible = VraiFaux
        SatR_R.Visible = VraiFaux
        Sat_TrackBar.Visible = VraiFaux

        LabelCont.Visible = VraiFaux
        ContP.Visible = VraiFaux
        ContR.Visible = VraiFaux
        ContR_R.Visible = VraiFaux
        Cont_TrackBar.Visible = VraiFaux

        LabelLum.Visible = VraiFaux
        LumP.Visible = VraiFaux
        LumR.Visible = VraiFaux
        LumR_R.Visible = VraiFaux
        Lum_TrackBar.Visible = VraiFaux

        Dim PosCont As Object = PosSCL + 28
        Dim PosLum As Object = PosSCL + 56

        ' The tonality heading sits 25 pixels above the first row, so it moves with the block in
        ' both modes.
        LabelTonalité.Location = New Point(1, PosSCL - 25)
        LabelSat.Location = New Point(PosLabel, PosSCL + 3)
        SatP.Location = New Point(PosP, PosSCL)
        SatR.Location = New Point(PosR, PosSCL)
        Sat_TrackBar.Location = New Point(PosTrack, PosSCL - 3)
        SatR_R.Location = New Point(PosN, PosSCL)

        LabelCont.Location = New Point(PosLabel, PosCont + 3)
        ContP.Location = New Point(PosP, PosCont)
        ContR.Location = New Point(PosR, PosCont)
        Cont_TrackBar.Location = New Point(PosTrack, PosCont - 3)
        ContR_R.Location = New Point(PosN, PosCont)

        LabelLum.Location = New Point(PosLabel, PosLum + 3)
        LumP.Location = New Point(PosP, PosLum)
        LumR.Location = New Point(PosR, PosLum)
        Lum_TrackBar.Location = New Point(PosTrack, PosLum - 3)
        LumR_R.Location = New Point(PosN, PosLum)
    End Sub
#End Region
End Class
