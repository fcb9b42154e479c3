' Shows or hides the red, green and blue adjustment controls of the form and lays them out as
' three stacked rows per channel. Each channel has its own vertical anchor: the gain row sits on
' the anchor, the offset row 28 pixels below it and the gamma row 56 below it. The x position of
' each column comes from the form's PosLabel, PosP, PosR, PosTrack and PosN fields. Visibility and
' position are set in the same call, so hiding the block still moves it to the given anchors.
' After the layout the method calls AjusteGainMinMax and attaches range tooltips to the gain
' inputs.
Partial Public Class StudioTransfert
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameters have no declared type, so they are Object. VraiFaux is converted to Boolean
    ''' at each Visible assignment, and the three anchors go through late-bound arithmetic, which
    ''' needs Option Strict Off. Callers should pass a Boolean and three integer y coordinates.
    ''' </summary>
    Sub AfficheGDG(ByVal VraiFaux, ByVal PosGDGRA, ByVal PosGDGGA, ByVal PosGDGBA)

        ' Every control in the block gets its visibility set before any control is moved. This
        ' includes Neutre_P, Neutre_R and Recopie, which this method never repositions.
        Neutre_P.Visible = VraiFaux
        Neutre_R.Visible = VraiFaux
        Recopie.Visible = VraiFaux

        LabelRouge.Visible = VraiFaux
        LabelGainR.Visible = VraiFaux
        LabelDecalR.Visible = VraiFaux

        GainRP.Visible = VraiFaux
        GainRR.Visible = VraiFaux
        GainRR_R.Visible = VraiFaux
        GainRR_TrackBar.Visible = VraiFaux

        DecalRP.Visible = VraiFaux
        DecalRR.Visible = VraiFaux
        DecalRR_R.Visible = VraiFaux
        DecalRR_TrackBar.Visible = VraiFaux

        LabelGammaR.Visible = VraiFaux

        GammaRP.Visible = VraiFaux
        GammaRR.Visible = VraiFaux
        GammaRR_R.Visible = VraiFaux
        GammaRR_TrackBar.Visible = VraiFaux

        LabelVert.Visible = VraiFaux
        LabelGainG.Visible = VraiFaux
        LabelDecalG.Visible = VraiFaux

        GainGP.Visible = VraiFaux
        GainGR.Visible = VraiFaux
        GainGR_R.Visible = VraiFaux
        GainGR_TrackBar.Visible = VraiFaux

        DecalGP.Visible = VraiFaux
        DecalGR.Visible = VraiFaux
        DecalGR_R.Visible = VraiFaux
        DecalGR_TrackBar.Visible = VraiFaux

        LabelGammaG.Visible = VraiFaux

        GammaGP.Visible = VraiFaux
        GammaGR.Visible = VraiFaux
        GammaGR_R.Visible = VraiFaux
        GammaGR_TrackBar.Visible = VraiFaux

        LabelBleu.Visible = VraiFaux
        LabelGainB.Visible = VraiFaux
        LabelDecalB.Visible = VraiFaux

        GainBP.Visible = VraiFaux
        GainBR.Visible = VraiFaux
        GainBR_R.Visible = VraiFaux
        GainBR_TrackBar.Visible = VraiFaux

        DecalBP.Visible = VraiFaux
        DecalBR.Visible = VraiFaux
        DecalBR_R.Visible = VraiFaux
        DecalBR_TrackBar.Visible = VraiFaux

        LabelGammaB.Visible = VraiFaux
        GammaBP.Visible = VraiFaux
        GammaBR.Visible = VraiFaux
        GammaBR_R.Visible = VraiFaux
        GammaBR_TrackBar.Visible = VraiFaux

        'Le Rouge
        LabelGainR.Location = New System.Drawing.Point(PosLabel, PosGDGRA + 3)
        ' Within a row, the label sits 3 pixels below the anchor and the trackbar 3 pixels above
        ' it, while the two inputs and the _R control sit on the anchor. For example, with
        ' PosGDGRA = 100, LabelGainR lands at y 103, GainRP, GainRR and GainRR_R at 100, and
        ' GainRR_TrackBar at 97.
        GainRP.Location = New System.Drawing.Point(PosP, PosGDGRA)
        GainRR.Location = New System.Drawing.Point(PosR, PosGDGRA)
        GainRR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGRA - 3)
        GainRR_R.Location = New System.Drawing.Point(PosN, PosGDGRA)

        'Le Vert
        LabelGainG.Location = New System.Drawing.Point(PosLabel, PosGDGGA + 3)
        GainGP.Location = New System.Drawing.Point(PosP, PosGDGGA)
        GainGR.Location = New System.Drawing.Point(PosR, PosGDGGA)
        GainGR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGGA - 3)
        GainGR_R.Location = New System.Drawing.Point(PosN, PosGDGGA)

        'Le Bleu
        LabelGainB.Location = New System.Drawing.Point(PosLabel, PosGDGBA + 3)
        GainBP.Location = New System.Drawing.Point(PosP, PosGDGBA)
        GainBR.Location = New System.Drawing.Point(PosR, PosGDGBA)
        GainBR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGBA - 3)
        GainBR_R.Location = New System.Drawing.Point(PosN, PosGDGBA)

        'Le Rouge
        LabelDecalR.Location = New System.Drawing.Point(PosLabel, PosGDGRA + 3 + 28)
        ' The offset row is the gain row shifted down by 28 pixels. With an anchor of 100, its
        ' label lands at 131, its inputs at 128 and its trackbar at 125.
        DecalRP.Location = New System.Drawing.Point(PosP, PosGDGRA + 28)
        DecalRR.Location = New System.Drawing.Point(PosR, PosGDGRA + 28)
        DecalRR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGRA - 3 + 28)
        DecalRR_R.Location = New System.Drawing.Point(PosN, PosGDGRA + 28)

        'Le Vert
        LabelDecalG.Location = New System.Drawing.Point(PosLabel, PosGDGGA + 3 + 28)
        DecalGP.Location = New System.Drawing.Point(PosP, PosGDGGA + 28)
        DecalGR.Location = New System.Drawing.Point(PosR, PosGDGGA + 28)
        DecalGR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGGA - 3 + 28)
        DecalGR_R.Location = New System.Drawing.Point(PosN, PosGDGGA + 28)

        'Le Bleu
        LabelDecalB.Location = New System.Drawing.Point(PosLabel, PosGDGBA + 3 + 28)
        DecalBP.Location = New System.Drawing.Point(PosP, PosGDGBA + 28)
        DecalBR.Location = New System.Drawing.Point(PosR, PosGDGBA + 28)
        DecalBR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGBA - 3 + 28)
        DecalBR_R.Location = New System.Drawing.Point(PosN, PosGDGBA + 28)

        'Le Rouge
        LabelGammaR.Location = New System.Drawing.Point(PosLabel, PosGDGRA + 3 + 56)
        ' The gamma row adds 56, which is two row steps of 28. With an anchor of 100, the inputs
        ' sit at 156, the label at 159 and the trackbar at 153.
        GammaRP.Location = New System.Drawing.Point(PosP, PosGDGRA + 56)
        GammaRR.Location = New System.Drawing.Point(PosR, PosGDGRA + 56)
        GammaRR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGRA - 3 + 56)
        GammaRR_R.Location = New System.Drawing.Point(PosN, PosGDGRA + 56)

        'Le Vert
        LabelGammaG.Location = New System.Drawing.Point(PosLabel, PosGDGGA + 3 + 56)
        GammaGP.Location = New System.Drawing.Point(PosP, PosGDGGA + 56)
        GammaGR.Location = New System.Drawing.Point(PosR, PosGDGGA + 56)
        GammaGR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGGA - 3 + 56)
        GammaGR_R.Location = New System.Drawing.Point(PosN, PosGDGGA + 56)

        'Le Bleu
        LabelGammaB.Location = New System.Drawing.Point(PosLabel, PosGDGBA + 3 + 56)
        GammaBP.Location = New System.Drawing.Point(PosP, PosGDGBA + 56)
        GammaBR.Location = New System.Drawing.Point(PosR, PosGDGBA + 56)
        GammaBR_TrackBar.Location = New System.Drawing.Point(PosTrack, PosGDGBA - 3 + 56)
        GammaBR_R.Location = New System.Drawing.Point(PosN, PosGDGBA + 56)

        'Les labels Pour chaque canal
        LabelRGB.Location = New System.Drawing.Point(1, PosGDGRA - 44)
        ' The channel captions sit at x 1, 19 pixels above each anchor, and LabelRGB sits 44
        ' pixels above the red anchor. With PosGDGRA = 100, they land at 81 and 56. LabelRGB is
        ' only moved here; its visibility is left as it was.
        LabelRouge.Location = New System.Drawing.Point(1, PosGDGRA - 19)
        LabelVert.Location = New System.Drawing.Point(1, PosGDGGA - 19)
        LabelBleu.Location = New System.Drawing.Point(1, PosGDGBA - 19)

        ' This call uses fixed arguments whatever VraiFaux is, so it runs both when the block is
        ' shown and when it is hidden.
        AjusteGainMinMax(6, 0)

        ' Only the six gain inputs get tooltips in this method. The range in the text, 0.0 to 6.0,
        ' quotes the same bounds as the 6 and 0 passed just above, so both must be changed
        ' together. SetToolTip replaces any earlier text for a control, so calling the method
        ' again does not stack tooltips.
        ToolTip1.SetToolTip(GainRP, "Modifie le gain du Rouge :" & vbCrLf &
                            "- valeurs maxi  : 0.0 à 6.0" & vbCrLf &
                            "- valeur neutre :   1.0")
        ToolTip1.SetToolTip(GainRR, "Modifie le gain du Rouge :" & vbCrLf &
                            "- valeurs maxi  : 0.0 à 6.0" & vbCrLf &
                            "- valeur neutre :   1.0")
        ToolTip1.SetToolTip(GainGP, "Modifie le gain du Vert :" & vbCrLf &
                            "- valeurs maxi  : 0.0 à 6.0" & vbCrLf &
                            "- valeur neutre :   1.0")
        ToolTip1.SetToolTip(GainGR, "Modifie le gain du Vert :" & vbCrLf &
                            "- valeurs maxi  : 0.0 à 6.0" & vbCrLf &
                            "- valeur neutre :   1.0")
        ToolTip1.SetToolTip(GainBP, "Modifie le gain du Bleu :" & vbCrLf &
                            "- valeurs maxi  : 0.0 à 6.0" & vbCrLf &
                            "- valeur neutre :   1.0")
        ToolTip1.SetToolTip(GainBR, "Modifie le gain du Bleu :" & vbCrLf &
                            "- valeurs maxi  : 0.0 à 6.0" & vbCrLf &
                            "- valeur neutre :   1.0")

    End Sub

End Class
