Partial Class StudioTransfert
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
		Me.Label40.Size = New System.Drawing.Size(96, 13)
		Me.Label40.TabIndex = 252
		Me.Label40.Text = "Entrelacement :"
		Me.TBParamEntrelace2.BackColor = System.Drawing.Color.MintCream
		Me.TBParamEntrelace2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TBParamEntrelace2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBParamEntrelace2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBParamEntrelace2.Location = New System.Drawing.Point(132, 204)
		Me.TBParamEntrelace2.Name = "TBParamEntrelace2"
		Me.TBParamEntrelace2.ReadOnly = True
		Me.TBParamEntrelace2.Size = New System.Drawing.Size(111, 13)
		Me.TBParamEntrelace2.TabIndex = 253
		Me.TBParamEntrelace2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label30.AutoSize = True
		Me.Label30.Location = New System.Drawing.Point(14, 181)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(111, 13)
		Me.Label30.TabIndex = 248
		Me.Label30.Text = "Nombre d'images :"
		Me.TBParamImagesClip2.BackColor = System.Drawing.Color.MintCream
		Me.TBParamImagesClip2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TBParamImagesClip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBParamImagesClip2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBParamImagesClip2.Location = New System.Drawing.Point(132, 181)
		Me.TBParamImagesClip2.Name = "TBParamImagesClip2"
		Me.TBParamImagesClip2.ReadOnly = True
		Me.TBParamImagesClip2.Size = New System.Drawing.Size(111, 13)
		Me.TBParamImagesClip2.TabIndex = 249
		Me.TBParamImagesClip2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label9.AutoSize = True
		Me.Label9.Location = New System.Drawing.Point(15, 68)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(49, 13)
		Me.Label9.TabIndex = 246
		Me.Label9.Text = "Durée :"
		Me.TBParamDureeClip2.BackColor = System.Drawing.Color.MintCream
		Me.TBParamDureeClip2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TBParamDureeClip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBParamDureeClip2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBParamDureeClip2.Location = New System.Drawing.Point(88, 69)
		Me.TBParamDureeClip2.Name = "TBParamDureeClip2"
		Me.TBParamDureeClip2.ReadOnly = True
		Me.TBParamDureeClip2.Size = New System.Drawing.Size(155, 13)
		Me.TBParamDureeClip2.TabIndex = 247
		Me.TBParamDureeClip2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label24.AutoSize = True
		Me.Label24.Location = New System.Drawing.Point(15, 137)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(75, 13)
		Me.Label24.TabIndex = 244
		Me.Label24.Text = "Fréquence :"
		Me.TBParamVitesseCapteur2.BackColor = System.Drawing.Color.MintCream
		Me.TBParamVitesseCapteur2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TBParamVitesseCapteur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBParamVitesseCapteur2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBParamVitesseCapteur2.Location = New System.Drawing.Point(124, 138)
		Me.TBParamVitesseCapteur2.Name = "TBParamVitesseCapteur2"
		Me.TBParamVitesseCapteur2.ReadOnly = True
		Me.TBParamVitesseCapteur2.Size = New System.Drawing.Size(119, 13)
		Me.TBParamVitesseCapteur2.TabIndex = 245
		Me.TBParamVitesseCapteur2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label25.AutoSize = True
		Me.Label25.Location = New System.Drawing.Point(15, 91)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(58, 13)
		Me.Label25.TabIndex = 242
		Me.Label25.Text = "Largeur :"
		Me.TBParamLargeurClip2.BackColor = System.Drawing.Color.MintCream
		Me.TBParamLargeurClip2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TBParamLargeurClip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBParamLargeurClip2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBParamLargeurClip2.Location = New System.Drawing.Point(88, 91)
		Me.TBParamLargeurClip2.Name = "TBParamLargeurClip2"
		Me.TBParamLargeurClip2.ReadOnly = True
		Me.TBParamLargeurClip2.Size = New System.Drawing.Size(155, 13)
		Me.TBParamLargeurClip2.TabIndex = 243
		Me.TBParamLargeurClip2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label26.AutoSize = True
		Me.Label26.Location = New System.Drawing.Point(15, 114)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(60, 13)
		Me.Label26.TabIndex = 240
		Me.Label26.Text = "Hauteur :"
		Me.TBParamHauteurClip2.BackColor = System.Drawing.Color.MintCream
		Me.TBParamHauteurClip2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TBParamHauteurClip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBParamHauteurClip2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBParamHauteurClip2.Location = New System.Drawing.Point(88, 114)
		Me.TBParamHauteurClip2.Name = "TBParamHauteurClip2"
		Me.TBParamHauteurClip2.ReadOnly = True
		Me.TBParamHauteurClip2.Size = New System.Drawing.Size(155, 13)
		Me.TBParamHauteurClip2.TabIndex = 241
		Me.TBParamHauteurClip2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label27.AutoSize = True
		Me.Label27.Location = New System.Drawing.Point(15, 45)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(46, 13)
		Me.Label27.TabIndex = 238
		Me.Label27.Text = "Taille :"
		Me.TBParamTailleClip2.BackColor = System.Drawing.Color.MintCream
		Me.TBParamTailleClip2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TBParamTailleClip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBParamTailleClip2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBParamTailleClip2.Location = New System.Drawing.Point(88, 46)
		Me.TBParamTailleClip2.Name = "TBParamTailleClip2"
		Me.TBParamTailleClip2.ReadOnly = True
		Me.TBParamTailleClip2.Size = New System.Drawing.Size(155, 13)
		Me.TBParamTailleClip2.TabIndex = 239
		Me.TBParamTailleClip2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label28.AutoSize = True
		Me.Label28.Location = New System.Drawing.Point(15, 22)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(40, 13)
		Me.Label28.TabIndex = 237
		Me.Label28.Text = "Nom :"
		Me.TBParamNomClip2.BackColor = System.Drawing.Color.MintCream
		Me.TBParamNomClip2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TBParamNomClip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBParamNomClip2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBParamNomClip2.Location = New System.Drawing.Point(61, 24)
		Me.TBParamNomClip2.Name = "TBParamNomClip2"
		Me.TBParamNomClip2.ReadOnly = True
		Me.TBParamNomClip2.Size = New System.Drawing.Size(182, 13)
		Me.TBParamNomClip2.TabIndex = 237
		Me.TBParamNomClip2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.RichTextBoxSGC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RichTextBoxSGC.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RichTextBoxSGC.Location = New System.Drawing.Point(288, 3)
		Me.RichTextBoxSGC.Name = "RichTextBoxSGC"
		Me.RichTextBoxSGC.ReadOnly = True
		Me.RichTextBoxSGC.Size = New System.Drawing.Size(533, 550)
		Me.RichTextBoxSGC.TabIndex = 229
		Me.RichTextBoxSGC.Text = ""
		Me.Label22.Location = New System.Drawing.Point(8, 86)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(145, 41)
		Me.Label22.TabIndex = 79
		Me.Label22.Text = "Restaure les proportions d'un film capturé en SD à pixels non carrés"
		Me.Label35.AutoSize = True
		Me.Label35.Location = New System.Drawing.Point(8, 21)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(103, 13)
		Me.Label35.TabIndex = 77
		Me.Label35.Text = "Redresse l'image"
		Me.Label34.Location = New System.Drawing.Point(8, 48)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(92, 28)
		Me.Label34.TabIndex = 72
		Me.Label34.Text = "Change le format d'image"
		Me.Label21.AutoSize = True
		Me.Label21.Location = New System.Drawing.Point(85, 222)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(28, 13)
		Me.Label21.TabIndex = 51
		Me.Label21.Text = "Bas"
		Me.Label20.AutoSize = True
		Me.Label20.Location = New System.Drawing.Point(8, 195)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(51, 13)
		Me.Label20.TabIndex = 50
		Me.Label20.Text = "Gauche"
		Me.Label19.AutoSize = True
		Me.Label19.Location = New System.Drawing.Point(8, 145)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(98, 13)
		Me.Label19.TabIndex = 49
		Me.Label19.Text = "Recadre l'image"
		Me.Label37.AutoSize = True
		Me.Label37.Location = New System.Drawing.Point(199, 195)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(41, 13)
		Me.Label37.TabIndex = 48
		Me.Label37.Text = "Droite"
		Me.Haut.AutoSize = True
		Me.Haut.Location = New System.Drawing.Point(79, 169)
		Me.Haut.Name = "Haut"
		Me.Haut.Size = New System.Drawing.Size(34, 13)
		Me.Haut.TabIndex = 47
		Me.Haut.Text = "Haut"
		Me.TBGauche.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Gauche", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.TBGauche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBGauche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBGauche.Location = New System.Drawing.Point(61, 192)
		Me.TBGauche.MaxLength = 3
		Me.TBGauche.Name = "TBGauche"
		Me.TBGauche.Size = New System.Drawing.Size(30, 20)
		Me.TBGauche.TabIndex = 11
		Me.TBGauche.Text = "0"
		Me.TBBas.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Bas", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.TBBas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBBas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBBas.Location = New System.Drawing.Point(115, 219)
		Me.TBBas.MaxLength = 3
		Me.TBBas.Name = "TBBas"
		Me.TBBas.Size = New System.Drawing.Size(30, 20)
		Me.TBBas.TabIndex = 13
		Me.TBBas.Text = "0"
		Me.TBDroite.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Droite", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.TBDroite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBDroite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBDroite.Location = New System.Drawing.Point(167, 192)
		Me.TBDroite.MaxLength = 3
		Me.TBDroite.Name = "TBDroite"
		Me.TBDroite.Size = New System.Drawing.Size(30, 20)
		Me.TBDroite.TabIndex = 12
		Me.TBDroite.Text = "0"
		Me.TBHaut.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Haut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.TBHaut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.TBHaut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TBHaut.Location = New System.Drawing.Point(115, 166)
		Me.TBHaut.MaxLength = 3
		Me.TBHaut.Name = "TBHaut"
		Me.TBHaut.Size = New System.Drawing.Size(30, 20)
		Me.TBHaut.TabIndex = 10
		Me.TBHaut.Text = "0"
		Me.CBCinemascope.Checked = My.MySettings.Default.CinemaScope
		Me.CBCinemascope.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CinemaScope", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.CBCinemascope.Location = New System.Drawing.Point(145, 262)
		Me.CBCinemascope.Name = "CBCinemascope"
		Me.CBCinemascope.Size = New System.Drawing.Size(15, 14)
		Me.CBCinemascope.TabIndex = 16
		Me.CBCinemascope.Text = " "
		Me.CBCinemascope.UseVisualStyleBackColor = True
		Me.CBRecadre.BackColor = System.Drawing.SystemColors.Window
		Me.CBRecadre.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Recadre", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.CBRecadre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CBRecadre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.CBRecadre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CBRecadre.FormattingEnabled = True
		Me.CBRecadre.Items.AddRange(New Object() {"1-Oui", "2-Non"})
		Me.CBRecadre.Location = New System.Drawing.Point(97, 192)
		Me.CBRecadre.Name = "CBRecadre"
		Me.CBRecadre.Size = New System.Drawing.Size(62, 21)
		Me.CBRecadre.TabIndex = 9
		Me.CBRecadre.Text = My.MySettings.Default.Recadre
		Me.ToolTip1.SetToolTip(Me.CBRecadre, "Recadre l'image mal cadrée, indiquer :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-   1-Oui pour couper les marges puis" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       entrer les marges à reprendre," & _
				Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       celles non touchées sont mises à 0," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-   2-Non pour laisser e" & _
				"n l'état.")
		Me.CBFormatImage.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FormatImage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.CBFormatImage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CBFormatImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.CBFormatImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CBFormatImage.FormattingEnabled = True
		Me.CBFormatImage.Items.AddRange(New Object() {"1-Non", "2-1920x1080 (HD 1080p)", "3-1280x720 (HD 720p)", "4-960x540 (qHD)", "5-720x576 (SD PAL)", "6-720x540 (DVD NTSC)", "7-720x480 (SD NTSC)"})
		Me.CBFormatImage.Location = New System.Drawing.Point(111, 55)
		Me.CBFormatImage.Name = "CBFormatImage"
		Me.CBFormatImage.Size = New System.Drawing.Size(170, 21)
		Me.CBFormatImage.TabIndex = 15
		Me.CBFormatImage.Text = My.MySettings.Default.FormatImage
		Me.ToolTip1.SetToolTip(Me.CBFormatImage, "Change le format de l'image capturée")
		Me.CBRedresse.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Redresse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.CBRedresse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CBRedresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.CBRedresse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CBRedresse.FormattingEnabled = True
		Me.CBRedresse.Items.AddRange(New Object() {"1-Vertical", "2-Horizontal", "3-Vertical et Horizontal", "4-Non"})
		Me.CBRedresse.Location = New System.Drawing.Point(111, 18)
		Me.CBRedresse.Name = "CBRedresse"
		Me.CBRedresse.Size = New System.Drawing.Size(170, 21)
		Me.CBRedresse.TabIndex = 8
		Me.CBRedresse.Text = My.MySettings.Default.Redresse
		Me.ToolTip1.SetToolTip(Me.CBRedresse, "Indiquer si on doit et comment redresser l'image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compte tenu  de la " & _
				"méthode de transfert :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1-Vertical " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2-Horizontal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & _
				"3-Vertical et Horizontal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 4-Non")
		Me.TabPage4.AutoScroll = True
		Me.TabPage4.BackColor = System.Drawing.Color.Transparent
		Me.TabPage4.Controls.Add(Me.LabelSABleu)
		Me.TabPage4.Controls.Add(Me.LabelSAVert)
		Me.TabPage4.Controls.Add(Me.LabelSARouge)
		Me.TabPage4.Controls.Add(Me.SemiAutoBR_R)
		Me.TabPage4.Controls.Add(Me.SemiAutoGR_R)
		Me.TabPage4.Controls.Add(Me.SemiAutoRR_R)
		Me.TabPage4.Controls.Add(Me.SemiAutoBR_TrackBar)
		Me.TabPage4.Controls.Add(Me.SemiAutoGR_TrackBar)
		Me.TabPage4.Controls.Add(Me.SemiAutoRR_TrackBar)
		Me.TabPage4.Controls.Add(Me.SemiAutoBR)
		Me.TabPage4.Controls.Add(Me.SemiAutoGR)
		Me.TabPage4.Controls.Add(Me.SemiAutoRR)
		Me.TabPage4.Controls.Add(Me.SemiAutoBP)
		Me.TabPage4.Controls.Add(Me.SemiAutoGP)
		Me.TabPage4.Controls.Add(Me.SemiAutoRP)
		Me.TabPage4.Controls.Add(Me.Recopie)
		Me.TabPage4.Controls.Add(Me.Neutre_P)
		Me.TabPage4.Controls.Add(Me.Neutre_R)
		Me.TabPage4.Controls.Add(Me.LabelRGB)
		Me.TabPage4.Controls.Add(Me.LabelBleu)
		Me.TabPage4.Controls.Add(Me.BalanceR_TrackBar)
		Me.TabPage4.Controls.Add(Me.DecalBR_TrackBar)
		Me.TabPage4.Controls.Add(Me.LabelCont)
		Me.TabPage4.Controls.Add(Me.Lum_TrackBar)
		Me.TabPage4.Controls.Add(Me.ContR_R)
		Me.TabPage4.Controls.Add(Me.SatR_R)
		Me.TabPage4.Controls.Add(Me.LumR_R)
		Me.TabPage4.Controls.Add(Me.Cont_TrackBar)
		Me.TabPage4.Controls.Add(Me.Sat_TrackBar)
		Me.TabPage4.Controls.Add(Me.LabelTonalité)
		Me.TabPage4.Controls.Add(Me.LabelSat)
		Me.TabPage4.Controls.Add(Me.LabelLum)
		Me.TabPage4.Controls.Add(Me.ContR)
		Me.TabPage4.Controls.Add(Me.SatR)
		Me.TabPage4.Controls.Add(Me.LumR)
		Me.TabPage4.Controls.Add(Me.ContP)
		Me.TabPage4.Controls.Add(Me.SatP)
		Me.TabPage4.Controls.Add(Me.LumP)
		Me.TabPage4.Controls.Add(Me.LabelRouge)
		Me.TabPage4.Controls.Add(Me.LabelVert)
		Me.TabPage4.Controls.Add(Me.LabelGainB)
		Me.TabPage4.Controls.Add(Me.LabelGainG)
		Me.TabPage4.Controls.Add(Me.LabelGainR)
		Me.TabPage4.Controls.Add(Me.GainBR_R)
		Me.TabPage4.Controls.Add(Me.GainGR_R)
		Me.TabPage4.Controls.Add(Me.GainRR_R)
		Me.TabPage4.Controls.Add(Me.GainBR_TrackBar)
		Me.TabPage4.Controls.Add(Me.GainGR_TrackBar)
		Me.TabPage4.Controls.Add(Me.GainRR_TrackBar)
		Me.TabPage4.Controls.Add(Me.GainBR)
		Me.TabPage4.Controls.Add(Me.GainGR)
		Me.TabPage4.Controls.Add(Me.GainRR)
		Me.TabPage4.Controls.Add(Me.GainBP)
		Me.TabPage4.Controls.Add(Me.GainGP)
		Me.TabPage4.Controls.Add(Me.GainRP)
		Me.TabPage4.Controls.Add(Me.LabelDecalB)
		Me.TabPage4.Controls.Add(Me.LabelDecalG)
		Me.TabPage4.Controls.Add(Me.LabelDecalR)
		Me.TabPage4.Controls.Add(Me.BalanceR_R)
		Me.TabPage4.Controls.Add(Me.BalanceR)
		Me.TabPage4.Controls.Add(Me.BalanceP)
		Me.TabPage4.Controls.Add(Me.DecalBR_R)
		Me.TabPage4.Controls.Add(Me.DecalGR_R)
		Me.TabPage4.Controls.Add(Me.DecalRR_R)
		Me.TabPage4.Controls.Add(Me.DecalGR_TrackBar)
		Me.TabPage4.Controls.Add(Me.DecalRR_TrackBar)
		Me.TabPage4.Controls.Add(Me.DecalBR)
		Me.TabPage4.Controls.Add(Me.DecalGR)
		Me.TabPage4.Controls.Add(Me.DecalRR)
		Me.TabPage4.Controls.Add(Me.DecalBP)
		Me.TabPage4.Controls.Add(Me.DecalGP)
		Me.TabPage4.Controls.Add(Me.DecalRP)
		Me.TabPage4.Controls.Add(Me.LabelHisto)
		Me.TabPage4.Controls.Add(Me.LabelGammaB)
		Me.TabPage4.Controls.Add(Me.LabelGammaG)
		Me.TabPage4.Controls.Add(Me.LabelGammaR)
		Me.TabPage4.Controls.Add(Me.HistoR_R)
		Me.TabPage4.Controls.Add(Me.HistoR_TrackBar)
		Me.TabPage4.Controls.Add(Me.HistoR)
		Me.TabPage4.Controls.Add(Me.HistoP)
		Me.TabPage4.Controls.Add(Me.GammaBR_R)
		Me.TabPage4.Controls.Add(Me.GammaGR_R)
		Me.TabPage4.Controls.Add(Me.GammaRR_R)
		Me.TabPage4.Controls.Add(Me.GammaBR_TrackBar)
		Me.TabPage4.Controls.Add(Me.GammaGR_TrackBar)
		Me.TabPage4.Controls.Add(Me.GammaRR_TrackBar)
		Me.TabPage4.Controls.Add(Me.GammaBR)
		Me.TabPage4.Controls.Add(Me.GammaGR)
		Me.TabPage4.Controls.Add(Me.GammaRR)
		Me.TabPage4.Controls.Add(Me.GammaBP)
		Me.TabPage4.Controls.Add(Me.GammaGP)
		Me.TabPage4.Controls.Add(Me.GammaRP)
		Me.TabPage4.Controls.Add(Me.RichTextBoxCDC)
		Me.TabPage4.Controls.Add(Me.LabelBalanceAuto)
		Me.TabPage4.Controls.Add(Me.LabelBalanceSemiAuto)
		Me.TabPage4.Controls.Add(Me.Préréglage)
		Me.TabPage4.Controls.Add(Me.ReglageFinal)
		Me.TabPage4.Location = New System.Drawing.Point(4, 54)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage4.Size = New System.Drawing.Size(824, 555)
		Me.TabPage4.TabIndex = 5
		Me.TabPage4.Text = "   Correction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " des couleurs"
		Me.LabelSABleu.AutoSize = True
		Me.LabelSABleu.Location = New System.Drawing.Point(408, 200)
		Me.LabelSABleu.Name = "LabelSABleu"
		Me.LabelSABleu.Size = New System.Drawing.Size(32, 13)
		Me.LabelSABleu.TabIndex = 252
		Me.LabelSABleu.Text = "Bleu"
		Me.LabelSAVert.AutoSize = True
		Me.LabelSAVert.Location = New System.Drawing.Point(408, 172)
		Me.LabelSAVert.Name = "LabelSAVert"
		Me.LabelSAVert.Size = New System.Drawing.Size(30, 13)
		Me.LabelSAVert.TabIndex = 251
		Me.LabelSAVert.Text = "Vert"
		Me.LabelSARouge.AutoSize = True
		Me.LabelSARouge.Location = New System.Drawing.Point(408, 144)
		Me.LabelSARouge.Name = "LabelSARouge"
		Me.LabelSARouge.Size = New System.Drawing.Size(44, 13)
		Me.LabelSARouge.TabIndex = 250
		Me.LabelSARouge.Text = "Rouge"
		Me.SemiAutoBR_R.Location = New System.Drawing.Point(724, 197)
		Me.SemiAutoBR_R.Name = "SemiAutoBR_R"
		Me.SemiAutoBR_R.Size = New System.Drawing.Size(20, 20)
		Me.SemiAutoBR_R.TabIndex = 249
		Me.SemiAutoBR_R.Text = "N"
		Me.SemiAutoBR_R.UseVisualStyleBackColor = True
		Me.SemiAutoGR_R.Location = New System.Drawing.Point(724, 169)
		Me.SemiAutoGR_R.Name = "SemiAutoGR_R"
		Me.SemiAutoGR_R.Size = New System.Drawing.Size(20, 20)
		Me.SemiAutoGR_R.TabIndex = 245
		Me.SemiAutoGR_R.Text = "N"
		Me.SemiAutoGR_R.UseVisualStyleBackColor = True
		Me.SemiAutoRR_R.Location = New System.Drawing.Point(724, 141)
		Me.SemiAutoRR_R.Name = "SemiAutoRR_R"
		Me.SemiAutoRR_R.Size = New System.Drawing.Size(20, 20)
		Me.SemiAutoRR_R.TabIndex = 241
		Me.SemiAutoRR_R.Text = "N"
		Me.SemiAutoRR_R.UseVisualStyleBackColor = True
		Me.SemiAutoBR_TrackBar.AutoSize = False
		Me.SemiAutoBR_TrackBar.BackColor = System.Drawing.Color.Blue
		Me.SemiAutoBR_TrackBar.Location = New System.Drawing.Point(565, 194)
		Me.SemiAutoBR_TrackBar.Maximum = 400
		Me.SemiAutoBR_TrackBar.Minimum = -100
		Me.SemiAutoBR_TrackBar.Name = "SemiAutoBR_TrackBar"
		Me.SemiAutoBR_TrackBar.Size = New System.Drawing.Size(155, 27)
		Me.SemiAutoBR_TrackBar.SmallChange = 10
		Me.SemiAutoBR_TrackBar.TabIndex = 248
		Me.SemiAutoBR_TrackBar.Text = "1"
		Me.SemiAutoBR_TrackBar.TickFrequency = 50
		Me.SemiAutoBR_TrackBar.Value = 100
		Me.SemiAutoGR_TrackBar.AutoSize = False
		Me.SemiAutoGR_TrackBar.BackColor = System.Drawing.Color.Lime
		Me.SemiAutoGR_TrackBar.Location = New System.Drawing.Point(565, 166)
		Me.SemiAutoGR_TrackBar.Maximum = 400
		Me.SemiAutoGR_TrackBar.Minimum = -100
		Me.SemiAutoGR_TrackBar.Name = "SemiAutoGR_TrackBar"
		Me.SemiAutoGR_TrackBar.Size = New System.Drawing.Size(155, 27)
		Me.SemiAutoGR_TrackBar.SmallChange = 10
		Me.SemiAutoGR_TrackBar.TabIndex = 244
		Me.SemiAutoGR_TrackBar.Text = "1"
		Me.SemiAutoGR_TrackBar.TickFrequency = 50
		Me.SemiAutoGR_TrackBar.Value = 100
		Me.SemiAutoRR_TrackBar.AutoSize = False
		Me.SemiAutoRR_TrackBar.BackColor = System.Drawing.Color.Red
		Me.SemiAutoRR_TrackBar.Location = New System.Drawing.Point(565, 138)
		Me.SemiAutoRR_TrackBar.Maximum = 400
		Me.SemiAutoRR_TrackBar.Minimum = -100
		Me.SemiAutoRR_TrackBar.Name = "SemiAutoRR_TrackBar"
		Me.SemiAutoRR_TrackBar.Size = New System.Drawing.Size(155, 27)
		Me.SemiAutoRR_TrackBar.SmallChange = 10
		Me.SemiAutoRR_TrackBar.TabIndex = 240
		Me.SemiAutoRR_TrackBar.Text = "1"
		Me.SemiAutoRR_TrackBar.TickFrequency = 50
		Me.SemiAutoRR_TrackBar.Value = 100
		Me.SemiAutoBR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SemiAutoBR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.SemiAutoBR.DecimalPlaces = 2
		Me.SemiAutoBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SemiAutoBR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SemiAutoBR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.SemiAutoBR.Location = New System.Drawing.Point(515, 197)
		Me.SemiAutoBR.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.SemiAutoBR.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
		Me.SemiAutoBR.Name = "SemiAutoBR"
		Me.SemiAutoBR.Size = New System.Drawing.Size(48, 20)
		Me.SemiAutoBR.TabIndex = 247
		Me.ToolTip1.SetToolTip(Me.SemiAutoBR, "Ajustement de -1 à 4")
		Me.SemiAutoBR.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.SemiAutoGR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SemiAutoGR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.SemiAutoGR.DecimalPlaces = 2
		Me.SemiAutoGR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SemiAutoGR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SemiAutoGR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.SemiAutoGR.Location = New System.Drawing.Point(515, 169)
		Me.SemiAutoGR.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.SemiAutoGR.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
		Me.SemiAutoGR.Name = "SemiAutoGR"
		Me.SemiAutoGR.Size = New System.Drawing.Size(48, 20)
		Me.SemiAutoGR.TabIndex = 243
		Me.ToolTip1.SetToolTip(Me.SemiAutoGR, "Ajustement de -1 à 4")
		Me.SemiAutoGR.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.SemiAutoRR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SemiAutoRR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.SemiAutoRR.DecimalPlaces = 2
		Me.SemiAutoRR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SemiAutoRR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SemiAutoRR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.SemiAutoRR.Location = New System.Drawing.Point(515, 141)
		Me.SemiAutoRR.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.SemiAutoRR.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
		Me.SemiAutoRR.Name = "SemiAutoRR"
		Me.SemiAutoRR.Size = New System.Drawing.Size(48, 20)
		Me.SemiAutoRR.TabIndex = 239
		Me.ToolTip1.SetToolTip(Me.SemiAutoRR, "Ajustement de -1 à 4")
		Me.SemiAutoRR.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.SemiAutoBP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SemiAutoBP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.SemiAutoBP.DecimalPlaces = 2
		Me.SemiAutoBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SemiAutoBP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SemiAutoBP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.SemiAutoBP.Location = New System.Drawing.Point(463, 197)
		Me.SemiAutoBP.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.SemiAutoBP.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
		Me.SemiAutoBP.Name = "SemiAutoBP"
		Me.SemiAutoBP.Size = New System.Drawing.Size(48, 20)
		Me.SemiAutoBP.TabIndex = 246
		Me.ToolTip1.SetToolTip(Me.SemiAutoBP, "Ajustement de -1 à 4")
		Me.SemiAutoBP.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.SemiAutoGP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SemiAutoGP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.SemiAutoGP.DecimalPlaces = 2
		Me.SemiAutoGP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SemiAutoGP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SemiAutoGP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.SemiAutoGP.Location = New System.Drawing.Point(463, 169)
		Me.SemiAutoGP.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.SemiAutoGP.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
		Me.SemiAutoGP.Name = "SemiAutoGP"
		Me.SemiAutoGP.Size = New System.Drawing.Size(48, 20)
		Me.SemiAutoGP.TabIndex = 242
		Me.ToolTip1.SetToolTip(Me.SemiAutoGP, "Ajustement de -1 à 4")
		Me.SemiAutoGP.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.SemiAutoRP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SemiAutoRP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.SemiAutoRP.DecimalPlaces = 2
		Me.SemiAutoRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SemiAutoRP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SemiAutoRP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.SemiAutoRP.Location = New System.Drawing.Point(463, 141)
		Me.SemiAutoRP.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.SemiAutoRP.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
		Me.SemiAutoRP.Name = "SemiAutoRP"
		Me.SemiAutoRP.Size = New System.Drawing.Size(48, 20)
		Me.SemiAutoRP.TabIndex = 238
		Me.ToolTip1.SetToolTip(Me.SemiAutoRP, "Ajustement de -1 à 4")
		Me.SemiAutoRP.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Recopie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Recopie.Location = New System.Drawing.Point(108, 19)
		Me.Recopie.Name = "Recopie"
		Me.Recopie.Size = New System.Drawing.Size(32, 30)
		Me.Recopie.TabIndex = 18
		Me.Recopie.Text = "<-"
		Me.ToolTip1.SetToolTip(Me.Recopie, "Recopie des valeurs du Réglage final dans le Préréglage")
		Me.Recopie.UseVisualStyleBackColor = True
		Me.Neutre_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Neutre_P.Location = New System.Drawing.Point(74, 19)
		Me.Neutre_P.Name = "Neutre_P"
		Me.Neutre_P.Size = New System.Drawing.Size(33, 30)
		Me.Neutre_P.TabIndex = 17
		Me.Neutre_P.Text = "Ng"
		Me.ToolTip1.SetToolTip(Me.Neutre_P, "Remise à neutre du Préréglage")
		Me.Neutre_P.UseVisualStyleBackColor = True
		Me.Neutre_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Neutre_R.Location = New System.Drawing.Point(141, 19)
		Me.Neutre_R.Name = "Neutre_R"
		Me.Neutre_R.Size = New System.Drawing.Size(33, 30)
		Me.Neutre_R.TabIndex = 19
		Me.Neutre_R.Text = "Ng"
		Me.ToolTip1.SetToolTip(Me.Neutre_R, "Remise à neutre du Réglage final")
		Me.Neutre_R.UseVisualStyleBackColor = True
		Me.LabelRGB.AutoSize = True
		Me.LabelRGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
		Me.LabelRGB.Location = New System.Drawing.Point(1, 222)
		Me.LabelRGB.Name = "LabelRGB"
		Me.LabelRGB.Size = New System.Drawing.Size(268, 13)
		Me.LabelRGB.TabIndex = 138
		Me.LabelRGB.Text = "Rééquilibrage lumière/contraste des vignettes"
		Me.LabelBleu.AutoSize = True
		Me.LabelBleu.Location = New System.Drawing.Point(9, 450)
		Me.LabelBleu.Name = "LabelBleu"
		Me.LabelBleu.Size = New System.Drawing.Size(127, 13)
		Me.LabelBleu.TabIndex = 139
		Me.LabelBleu.Text = "- Correction du BLEU"
		Me.BalanceR_TrackBar.AutoSize = False
		Me.BalanceR_TrackBar.BackColor = System.Drawing.SystemColors.ControlLight
		Me.BalanceR_TrackBar.LargeChange = 20
		Me.BalanceR_TrackBar.Location = New System.Drawing.Point(176, 89)
		Me.BalanceR_TrackBar.Maximum = 100
		Me.BalanceR_TrackBar.Name = "BalanceR_TrackBar"
		Me.BalanceR_TrackBar.Size = New System.Drawing.Size(155, 27)
		Me.BalanceR_TrackBar.SmallChange = 10
		Me.BalanceR_TrackBar.TabIndex = 22
		Me.BalanceR_TrackBar.TickFrequency = 10
		Me.DecalBR_TrackBar.AutoSize = False
		Me.DecalBR_TrackBar.BackColor = System.Drawing.Color.Blue
		Me.DecalBR_TrackBar.LargeChange = 10
		Me.DecalBR_TrackBar.Location = New System.Drawing.Point(176, 495)
		Me.DecalBR_TrackBar.Maximum = 50
		Me.DecalBR_TrackBar.Minimum = -150
		Me.DecalBR_TrackBar.Name = "DecalBR_TrackBar"
		Me.DecalBR_TrackBar.Size = New System.Drawing.Size(155, 27)
		Me.DecalBR_TrackBar.SmallChange = 5
		Me.DecalBR_TrackBar.TabIndex = 70
		Me.DecalBR_TrackBar.Text = "1"
		Me.DecalBR_TrackBar.TickFrequency = 25
		Me.LabelCont.AutoSize = True
		Me.LabelCont.Location = New System.Drawing.Point(10, 166)
		Me.LabelCont.Name = "LabelCont"
		Me.LabelCont.Size = New System.Drawing.Size(61, 13)
		Me.LabelCont.TabIndex = 226
		Me.LabelCont.Text = "Contraste"
		Me.Lum_TrackBar.AutoSize = False
		Me.Lum_TrackBar.BackColor = System.Drawing.Color.MediumTurquoise
		Me.Lum_TrackBar.LargeChange = 10
		Me.Lum_TrackBar.Location = New System.Drawing.Point(176, 188)
		Me.Lum_TrackBar.Maximum = 100
		Me.Lum_TrackBar.Minimum = -100
		Me.Lum_TrackBar.Name = "Lum_TrackBar"
		Me.Lum_TrackBar.Size = New System.Drawing.Size(155, 27)
		Me.Lum_TrackBar.SmallChange = 10
		Me.Lum_TrackBar.TabIndex = 86
		Me.Lum_TrackBar.Text = "1"
		Me.Lum_TrackBar.TickFrequency = 25
		Me.ContR_R.Location = New System.Drawing.Point(335, 163)
		Me.ContR_R.Name = "ContR_R"
		Me.ContR_R.Size = New System.Drawing.Size(20, 20)
		Me.ContR_R.TabIndex = 83
		Me.ContR_R.Text = "N"
		Me.ContR_R.UseVisualStyleBackColor = True
		Me.SatR_R.Location = New System.Drawing.Point(334, 135)
		Me.SatR_R.Name = "SatR_R"
		Me.SatR_R.Size = New System.Drawing.Size(20, 20)
		Me.SatR_R.TabIndex = 79
		Me.SatR_R.Text = "N"
		Me.SatR_R.UseVisualStyleBackColor = True
		Me.LumR_R.Location = New System.Drawing.Point(335, 191)
		Me.LumR_R.Name = "LumR_R"
		Me.LumR_R.Size = New System.Drawing.Size(20, 20)
		Me.LumR_R.TabIndex = 87
		Me.LumR_R.Text = "N"
		Me.LumR_R.UseVisualStyleBackColor = True
		Me.Cont_TrackBar.AutoSize = False
		Me.Cont_TrackBar.BackColor = System.Drawing.Color.MediumTurquoise
		Me.Cont_TrackBar.LargeChange = 1
		Me.Cont_TrackBar.Location = New System.Drawing.Point(176, 160)
		Me.Cont_TrackBar.Maximum = 15
		Me.Cont_TrackBar.Minimum = 5
		Me.Cont_TrackBar.Name = "Cont_TrackBar"
		Me.Cont_TrackBar.Size = New System.Drawing.Size(155, 27)
		Me.Cont_TrackBar.TabIndex = 82
		Me.Cont_TrackBar.Text = "1"
		Me.Cont_TrackBar.Value = 10
		Me.Sat_TrackBar.AutoSize = False
		Me.Sat_TrackBar.BackColor = System.Drawing.Color.MediumTurquoise
		Me.Sat_TrackBar.LargeChange = 1
		Me.Sat_TrackBar.Location = New System.Drawing.Point(176, 132)
		Me.Sat_TrackBar.Maximum = 20
		Me.Sat_TrackBar.Name = "Sat_TrackBar"
		Me.Sat_TrackBar.Size = New System.Drawing.Size(155, 27)
		Me.Sat_TrackBar.TabIndex = 78
		Me.Sat_TrackBar.Text = "1"
		Me.Sat_TrackBar.TickFrequency = 2
		Me.Sat_TrackBar.Value = 10
		Me.LabelTonalité.AutoSize = True
		Me.LabelTonalité.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
		Me.LabelTonalité.Location = New System.Drawing.Point(1, 114)
		Me.LabelTonalité.Name = "LabelTonalité"
		Me.LabelTonalité.Size = New System.Drawing.Size(53, 13)
		Me.LabelTonalité.TabIndex = 210
		Me.LabelTonalité.Text = "Tonalité"
		Me.LabelSat.AutoSize = True
		Me.LabelSat.Location = New System.Drawing.Point(10, 138)
		Me.LabelSat.Name = "LabelSat"
		Me.LabelSat.Size = New System.Drawing.Size(65, 13)
		Me.LabelSat.TabIndex = 212
		Me.LabelSat.Text = "Saturation"
		Me.LabelLum.AutoSize = True
		Me.LabelLum.Location = New System.Drawing.Point(10, 194)
		Me.LabelLum.Name = "LabelLum"
		Me.LabelLum.Size = New System.Drawing.Size(51, 13)
		Me.LabelLum.TabIndex = 213
		Me.LabelLum.Text = "Lumière"
		Me.ContR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ContrasteR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.ContR.DecimalPlaces = 1
		Me.ContR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.ContR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ContR.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.ContR.Location = New System.Drawing.Point(126, 163)
		Me.ContR.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
		Me.ContR.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
		Me.ContR.Name = "ContR"
		Me.ContR.Size = New System.Drawing.Size(48, 20)
		Me.ContR.TabIndex = 81
		Me.ToolTip1.SetToolTip(Me.ContR, "Contraste" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs utiles : 0.5 à 1.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre " & _
						":   1.0")
		Me.ContR.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.SatR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SaturationR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.SatR.DecimalPlaces = 1
		Me.SatR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.SatR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SatR.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.SatR.Location = New System.Drawing.Point(126, 135)
		Me.SatR.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.SatR.Name = "SatR"
		Me.SatR.Size = New System.Drawing.Size(48, 20)
		Me.SatR.TabIndex = 77
		Me.ToolTip1.SetToolTip(Me.SatR, "Saturation (chaleur des couleurs)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs utiles : 0.0 à 2.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre " & _
						":   1.0")
		Me.SatR.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LumR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "LuminositeR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.LumR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.LumR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.LumR.Location = New System.Drawing.Point(126, 191)
		Me.LumR.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
		Me.LumR.Name = "LumR"
		Me.LumR.Size = New System.Drawing.Size(48, 20)
		Me.LumR.TabIndex = 85
		Me.ToolTip1.SetToolTip(Me.LumR, "Modifie la luminosité :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs utiles : " & _
						"-100 à +100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre " & _
						":   0")
		Me.ContP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ContrasteP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.ContP.DecimalPlaces = 1
		Me.ContP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.ContP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ContP.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.ContP.Location = New System.Drawing.Point(74, 163)
		Me.ContP.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
		Me.ContP.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
		Me.ContP.Name = "ContP"
		Me.ContP.Size = New System.Drawing.Size(48, 20)
		Me.ContP.TabIndex = 80
		Me.ToolTip1.SetToolTip(Me.ContP, "Contraste" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs utiles : 0.5 à 1.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre " & _
						":   1.0")
    End Sub

End Class
