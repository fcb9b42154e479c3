' Manages the semi-automatic colour adjustment controls of the StudioTransfert form and converts
' settings between that mode and the manual one. AfficheSemiAuto shows or hides the three
' semi-auto rows (red, green, blue) and lays them out from one vertical start position, while
' AjusteGainMinMax sets the bounds of the manual gain controls. AutoVersManuel and ManuelVersAuto
' each ask for confirmation first, then map each of six semi-auto values onto the Decal, Gamma and
' Gain controls or back, and finally pass a label naming the direction to
' VD_link.ApercuSauvegarde. When the form loads, a timer is started that calls Timer_Tick every
' two seconds.
Option Explicit On     ' Require variable declaration

Partial Public Class StudioTransfert
    Inherits System.Windows.Forms.Form

    ' Dans Private (pour permettre l'emploi du "With" sans recopier le voisin dans la ligne de développement)

    '------------------------------------------------------------------------------------------------------------------------ 
    ' Fonction AfficheSemiAuto
    ' Affiche ou non les contrôles de reglage ajusté en semi-auto
    '------------------------------------------------------------------------------------------------------------------------ 
    Public Sub AfficheSemiAuto(ByVal VraiFaux, ByVal PosSARA, ByVal PosSAGA, ByVal PosSABA)
        ' VraiFaux is applied unchanged to each of the fifteen controls of the three rows, so they
        ' are shown or hidden together.
        LabelSARouge.Visible = VraiFaux
        SemiAutoRP.Visible = VraiFaux
        SemiAutoRR.Visible = VraiFaux
        SemiAutoRR_TrackBar.Visible = VraiFaux
        SemiAutoRR_R.Visible = VraiFaux

        LabelSAVert.Visible = VraiFaux
        SemiAutoGP.Visible = VraiFaux
        SemiAutoGR.Visible = VraiFaux
        SemiAutoGR_TrackBar.Visible = VraiFaux
        SemiAutoGR_R.Visible = VraiFaux

        LabelSABleu.Visible = VraiFaux
        SemiAutoBP.Visible = VraiFaux
        SemiAutoBR.Visible = VraiFaux
        SemiAutoBR_TrackBar.Visible = VraiFaux
        SemiAutoBR_R.Visible = VraiFaux

        ' Rows are stacked 28 pixels apart starting at PosSARA. In each row the label sits 3
        ' pixels lower and the track bar 3 pixels higher than the value controls, and X comes from
        ' PosLabel, PosP, PosR, PosTrack and PosN. Example: PosSARA = 100 puts the green label at
        ' Y 131 and the blue track bar at Y 153.
        With LabelSARouge
            .Location = New Point(PosLabel, PosSARA + 3)
        End With
        With SemiAutoRP
            .Location = New Point(PosP, PosSARA)
        End With
        With SemiAutoRR
            .Location = New Point(PosR, PosSARA)
        End With
        With SemiAutoRR_TrackBar
            .Location = New Point(PosTrack, PosSARA - 3)
        End With
        With SemiAutoRR_R
            .Location = New Point(PosN, PosSARA)
        End With

        ' Green row: the same offsets as red, plus 28.
        With LabelSAVert
            .Location = New Point(PosLabel, PosSARA + 3 + 28)
        End With
        With SemiAutoGP
            .Location = New Point(PosP, PosSARA + 28)
        End With
        With SemiAutoGR
            .Location = New Point(PosR, PosSARA + 28)
        End With
        With SemiAutoGR_TrackBar
            .Location = New Point(PosTrack, PosSARA - 3 + 28)
        End With
        With SemiAutoGR_R
            .Location = New Point(PosN, PosSARA + 28)
        End With

        ' Blue row: the same offsets as red, plus 56.
        With LabelSABleu
            .Location = New Point(PosLabel, PosSARA + 3 + 56)
        End With
        With SemiAutoBP
            .Location = New Point(PosP, PosSARA + 56)
        End With
        With SemiAutoBR
            .Location = New Point(PosR, PosSARA + 56)
        End With
        With SemiAutoBR_TrackBar
            .Location = New Point(PosTrack, PosSARA - 3 + 56)
        End With
        With SemiAutoBR_R
            .Location = New Point(PosN, PosSARA + 56)
        End With

        Exit Sub
    End Sub

    '------------------------------------------------------------------------------------------------------------------------ 
    ' Fonction AutoVersManuel
    ' Transfert les données du reglage semi-auto vers le reglage manuel 
    '------------------------------------------------------------------------------------------------------------------------ 
    Public Sub AutoVersManuel()

        ' Answering No returns before any control is touched, so only Yes changes the manual
        ' settings.
        If MsgBox("Voulez-vous transférer en manuel les données du réglage semi-automatique ?", vbQuestion + vbYesNo, "Confirmation") = vbNo Then Exit Sub

        ' The semi-auto value is split by range, and Select Case takes the first Case that
        ' matches, so exactly 1 lands in the middle branch and gives Decal 0 and Gamma 1. Above 1
        ' the value becomes the gamma. From 0.01 to 1 it becomes a negative offset: 0.5 gives
        ' Decal (0.5 - 1) * 150 = -75. From -1 to 0 the offset is pinned at -150 and the gamma
        ' drops: -0.5 gives Gamma 1 - 0.45 = 0.55. Each branch resets Gain to 1.
        Select Case SemiAutoRP.Value
            Case 1.01 To 4
                DecalRP.Value = 0
                GammaRP.Value = SemiAutoRP.Value
                GainRP.Value = 1
            Case 0.01 To 1
                DecalRP.Value = (SemiAutoRP.Value - 1) * 150
                GammaRP.Value = 1
                GainRP.Value = 1
            Case -1 To 0
                DecalRP.Value = -150
                GammaRP.Value = 1 + SemiAutoRP.Value * 0.9
                GainRP.Value = 1
        End Select

        ' The green value goes through the same three ranges as red.
        Select Case SemiAutoGP.Value
            Case 1.01 To 4
                DecalGP.Value = 0
                GammaGP.Value = SemiAutoGP.Value
                GainGP.Value = 1
            Case 0.01 To 1
                DecalGP.Value = (SemiAutoGP.Value - 1) * 150
                GammaGP.Value = 1
                GainGP.Value = 1
            Case -1 To 0
                DecalGP.Value = -150
                GammaGP.Value = 1 + SemiAutoGP.Value * 0.9
                GainGP.Value = 1
        End Select

        ' The blue value goes through the same three ranges as red.
        Select Case SemiAutoBP.Value
            Case 1.01 To 4
                DecalBP.Value = 0
                GammaBP.Value = SemiAutoBP.Value
                GainBP.Value = 1
            Case 0.01 To 1
                DecalBP.Value = (SemiAutoBP.Value - 1) * 150
                GammaBP.Value = 1
                GainBP.Value = 1
            Case -1 To 0
                DecalBP.Value = -150
                GammaBP.Value = 1 + SemiAutoBP.Value * 0.9
                GainBP.Value = 1
        End Select

        ' The R-suffixed semi-auto values (RR, GR, BR) use the identical mapping, each feeding its
        ' R-suffixed manual controls.
        Select Case SemiAutoRR.Value
            Case 1.01 To 4
                DecalRR.Value = 0
                GammaRR.Value = SemiAutoRR.Value
                GainRR.Value = 1
            Case 0.01 To 1
                DecalRR.Value = (SemiAutoRR.Value - 1) * 150
                GammaRR.Value = 1
                GainRR.Value = 1
            Case -1 To 0
                DecalRR.Value = -150
                GammaRR.Value = 1 + SemiAutoRR.Value * 0.9
                GainRR.Value = 1
        End Select

        Select Case SemiAutoGR.Value
            Case 1.01 To 4
                DecalGR.Value = 0
                GammaGR.Value = SemiAutoGR.Value
                GainGR.Value = 1
            Case 0.01 To 1
                DecalGR.Value = (SemiAutoGR.Value - 1) * 150
                GammaGR.Value = 1
                GainGR.Value = 1
            Case -1 To 0
                DecalGR.Value = -150
                GammaGR.Value = 1 + SemiAutoGR.Value * 0.9
                GainGR.Value = 1
        End Select

        Select Case SemiAutoBR.Value
            Case 1.01 To 4
                DecalBR.Value = 0
                GammaBR.Value = SemiAutoBR.Value
                GainBR.Value = 1
            Case 0.01 To 1
                DecalBR.Value = (SemiAutoBR.Value - 1) * 150
                GammaBR.Value = 1
                GainBR.Value = 1
            Case -1 To 0
                DecalBR.Value = -150
                GammaBR.Value = 1 + SemiAutoBR.Value * 0.9
                GainBR.Value = 1
        End Select
        ' This is reached only after all six mappings, and it receives a label naming the transfer
        ' direction.
        VD_link.ApercuSauvegarde("Semi-auto vers Manuel")
        Exit Sub
    End Sub
    '------------------------------------------------------------------------------------------------------------------------ 
    ' Fonction ManuelVersAuto
    ' Transfert les données du reglage manuel vers le reglage semi-auto 
    '------------------------------------------------------------------------------------------------------------------------ 
    Public Sub ManuelVersAuto()

        ' Answering No returns before any semi-auto value is written.
        If MsgBox("Voulez-vous transférer en semi-automatique les données du réglage manuel ?", vbQuestion + vbYesNo, "Confirmation") = vbNo Then Exit Sub

        ' The arithmetic in each branch undoes the matching branch of AutoVersManuel. The first
        ' copies the gamma back. The second turns the offset back with Decal / 150 + 1, so -75
        ' gives 0.5. The third uses (Gamma - 1) / 0.9, so 0.55 gives -0.5. Case Else resets the
        ' value to 1. Gain values are not read here.
        Select Case GammaRP.Value
            Case 1.01 To 4 And DecalRP.Value = 0
                SemiAutoRP.Value = GammaRP.Value
            Case 1 And DecalRP.Value < 0
                SemiAutoRP.Value = (DecalRP.Value / 150) + 1
            Case 0.1 To 1 And DecalRP.Value = -150
                SemiAutoRP.Value = (GammaRP.Value - 1) / 0.9
            Case Else
                SemiAutoRP.Value = 1
        End Select

        ' The green channel follows the same branches as red.
        Select Case GammaGP.Value
            Case 1.01 To 4 And DecalGP.Value = 0
                SemiAutoGP.Value = GammaGP.Value
            Case 1 And DecalGP.Value < 0
                SemiAutoGP.Value = (DecalGP.Value / 150) + 1
            Case 0.1 To 1 And DecalGP.Value = -150
                SemiAutoGP.Value = (GammaGP.Value - 1) / 0.9
            Case Else
                SemiAutoGP.Value = 1
        End Select

        ' The blue channel follows the same branches as red.
        Select Case GammaBP.Value
            Case 1.01 To 4 And DecalBP.Value = 0
                SemiAutoBP.Value = GammaBP.Value
            Case 1 And DecalBP.Value < 0
                SemiAutoBP.Value = (DecalBP.Value / 150) + 1
            Case 0.1 To 1 And DecalBP.Value = -150
                SemiAutoBP.Value = (GammaBP.Value - 1) / 0.9
            Case Else
                SemiAutoBP.Value = 1
        End Select

        ' The R-suffixed manual settings are converted back with the same branches into
        ' SemiAutoRR, SemiAutoGR and SemiAutoBR.
        Select Case GammaRR.Value
            Case 1.01 To 4 And DecalRR.Value = 0
                SemiAutoRR.Value = GammaRR.Value
            Case 1 And DecalRR.Value < 0
                SemiAutoRR.Value = (DecalRR.Value / 150) + 1
            Case 0.1 To 1 And DecalRR.Value = -150
                SemiAutoRR.Value = (GammaRR.Value - 1) / 0.9
            Case Else
                SemiAutoRR.Value = 1
        End Select

        Select Case GammaGR.Value
            Case 1.01 To 4 And DecalGR.Value = 0
                SemiAutoGR.Value = GammaGR.Value
            Case 1 And DecalGR.Value < 0
                SemiAutoGR.Value = (DecalGR.Value / 150) + 1
            Case 0.1 To 1 And DecalGR.Value = -150
                SemiAutoGR.Value = (GammaGR.Value - 1) / 0.9
            Case Else
                SemiAutoGR.Value = 1
        End Select

        Select Case GammaBR.Value
            Case 1.01 To 4 And DecalBR.Value = 0
                SemiAutoBR.Value = GammaBR.Value
            Case 1 And DecalBR.Value < 0
                SemiAutoBR.Value = (DecalBR.Value / 150) + 1
            Case 0.1 To 1 And DecalBR.Value = -150
                SemiAutoBR.Value = (GammaBR.Value - 1) / 0.9
            Case Else
                SemiAutoBR.Value = 1
        End Select
        ' As in AutoVersManuel, this runs once after all six conversions, with a label naming the
        ' direction.
        VD_link.ApercuSauvegarde("Manuel vers Semi-auto")
        Exit Sub
    End Sub
    '------------------------------------------------------------------------------------------------------------------------ 
    ' Fonction AjusteGainMinMax
    ' Ajuste les valeurs des composantes
    '------------------------------------------------------------------------------------------------------------------------ 
    Public Sub AjusteGainMinMax(ByVal Max, ByVal Min)
        ' All six gain value controls share one Min/Max pair, so one call bounds the red, green
        ' and blue gains alike. In each pair, Maximum is set before Minimum.
        GainRP.Maximum = Max
        GainRP.Minimum = Min
        GainRR.Maximum = Max
        GainRR.Minimum = Min
        ' The _TrackBar bounds take integers, so the same limits are multiplied by 100 and
        ' converted with CInt. A Max of 2.5 gives 250, and two decimal places of the gain map onto
        ' whole track steps.
        GainRR_TrackBar.Maximum = CInt(Max * 100)
        GainRR_TrackBar.Minimum = CInt(Min * 100)

        GainGP.Maximum = Max
        GainGP.Minimum = Min
        GainGR.Maximum = Max
        GainGR.Minimum = Min
        ' The green track bar is scaled the same way as red.
        GainGR_TrackBar.Maximum = CInt(Max * 100)
        GainGR_TrackBar.Minimum = CInt(Min * 100)

        GainBP.Maximum = Max
        GainBP.Minimum = Min
        GainBR.Maximum = Max
        GainBR.Minimum = Min
        ' The blue track bar is scaled the same way as red.
        GainBR_TrackBar.Maximum = CInt(Max * 100)
        GainBR_TrackBar.Minimum = CInt(Min * 100)
        Exit Sub
    End Sub

    '------------------------------------------------------------------------------------------------------------------------ 
    ' Fonction VitClip
    ' 
    ' Description  : Gere l'affichage de botons   
    ' 
    ' Argument     : Aucun 
    '                 
    ' Retour       : Aucun
    '------------------------------------------------------------------------------------------------------------------------ 
    Private Sub VitClip(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs when the form loads, through Handles MyBase.Load. The timer is held only in
        ' this local variable.
        Dim MonTimerTick As New System.Windows.Forms.Timer

        ' The interval is in milliseconds, so 2000 raises Timer_Tick every two seconds. A
        ' Windows.Forms.Timer raises Tick on the form's UI thread, so the handler can touch
        ' controls directly.
        MonTimerTick.Interval = 2000 '(était 2000)
        ' The handler is attached before Start, so the first tick two seconds later already
        ' reaches Timer_Tick.
        AddHandler MonTimerTick.Tick, AddressOf Me.Timer_Tick
        MonTimerTick.Start()     ' lancer le timer
    End Sub
End Class
