Partial Public Class StudioTransfert
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StudioTransfert))
        Me.Stabilisation_TrackBar.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Stabilisation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Stabilisation_TrackBar.LargeChange = 1
        Me.Stabilisation_TrackBar.Location = New System.Drawing.Point(138, 46)
        Me.Stabilisation_TrackBar.Name = "Stabilisation_TrackBar"
        Me.Stabilisation_TrackBar.Size = New System.Drawing.Size(110, 27)
        Me.Stabilisation_TrackBar.TabIndex = 261
        Me.Stabilisation_TrackBar.TickFrequency = 2
        Me.ToolTip1.SetToolTip(Me.Stabilisation_TrackBar, "Stabilise l'image")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 260
        Me.Label1.Text = "Stabilise l'image"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 385)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(47, 13)
        Me.Label46.TabIndex = 259
        Me.Label46.Text = "Passes"
        '
        'CBPasses
        '
        Me.CBPasses.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Passe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBPasses.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBPasses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBPasses.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBPasses.FormattingEnabled = True
        Me.CBPasses.Items.AddRange(New Object() {"0-Passes 1 & 2", "1-Passe 1 seulement", "2-Passe 2 seulement"})
        Me.CBPasses.Location = New System.Drawing.Point(119, 383)
        Me.CBPasses.Name = "CBPasses"
        Me.CBPasses.Size = New System.Drawing.Size(154, 21)
        Me.CBPasses.TabIndex = 258
        Me.ToolTip1.SetToolTip(Me.CBPasses, resources.GetString("CBPasses.ToolTip"))
        '
        'GrandeImage_CheckBox
        '
        Me.GrandeImage_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "GrandeImage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GrandeImage_CheckBox.Location = New System.Drawing.Point(138, 19)
        Me.GrandeImage_CheckBox.Name = "GrandeImage_CheckBox"
        Me.GrandeImage_CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.GrandeImage_CheckBox.TabIndex = 257
        Me.GrandeImage_CheckBox.Text = " "
        Me.GrandeImage_CheckBox.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(8, 19)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 13)
        Me.Label43.TabIndex = 256
        Me.Label43.Text = "Grande image"
        '
        'TBRayures
        '
        Me.TBRayures.BackColor = System.Drawing.Color.MintCream
        Me.TBRayures.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBRayures.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TBRayures.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBRayures.Location = New System.Drawing.Point(253, 90)
        Me.TBRayures.Name = "TBRayures"
        Me.TBRayures.ReadOnly = True
        Me.TBRayures.Size = New System.Drawing.Size(20, 15)
        Me.TBRayures.TabIndex = 255
        Me.TBRayures.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Rayures_TrackBar
        '
        Me.Rayures_TrackBar.AutoSize = False
        Me.Rayures_TrackBar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Rayures_TrackBar.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Deraye", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Rayures_TrackBar.LargeChange = 1
        Me.Rayures_TrackBar.Location = New System.Drawing.Point(138, 83)
        Me.Rayures_TrackBar.Name = "Rayures_TrackBar"
        Me.Rayures_TrackBar.Size = New System.Drawing.Size(110, 27)
        Me.Rayures_TrackBar.TabIndex = 254
        Me.Rayures_TrackBar.TickFrequency = 2
        Me.ToolTip1.SetToolTip(Me.Rayures_TrackBar, "Supprime les rayures verticales sur l'image (film argentique seulement)")
        '
        'TBGrain
        '
        Me.TBGrain.BackColor = System.Drawing.Color.MintCream
        Me.TBGrain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBGrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TBGrain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBGrain.Location = New System.Drawing.Point(253, 169)
        Me.TBGrain.Name = "TBGrain"
        Me.TBGrain.ReadOnly = True
        Me.TBGrain.Size = New System.Drawing.Size(20, 15)
        Me.TBGrain.TabIndex = 253
        Me.TBGrain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 170)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(97, 13)
        Me.Label42.TabIndex = 252
        Me.Label42.Text = "Atténue le grain"
        '
        'Grain_TrackBar
        '
        Me.Grain_TrackBar.AutoSize = False
        Me.Grain_TrackBar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grain_TrackBar.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Grain", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Grain_TrackBar.LargeChange = 1
        Me.Grain_TrackBar.Location = New System.Drawing.Point(138, 163)
        Me.Grain_TrackBar.Maximum = 5
        Me.Grain_TrackBar.Name = "Grain_TrackBar"
        Me.Grain_TrackBar.Size = New System.Drawing.Size(110, 27)
        Me.Grain_TrackBar.TabIndex = 251
        Me.ToolTip1.SetToolTip(Me.Grain_TrackBar, "Diminue la granulation de l'image")
        '
        'TBContour
        '
        Me.TBContour.BackColor = System.Drawing.Color.MintCream
        Me.TBContour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBContour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TBContour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBContour.Location = New System.Drawing.Point(253, 211)
        Me.TBContour.Name = "TBContour"
        Me.TBContour.ReadOnly = True
        Me.TBContour.Size = New System.Drawing.Size(20, 15)
        Me.TBContour.TabIndex = 250
        Me.TBContour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 212)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(128, 13)
        Me.Label41.TabIndex = 249
        Me.Label41.Text = "Améliore les contours"
        '
        'Contour_TrackBar
        '
        Me.Contour_TrackBar.AutoSize = False
        Me.Contour_TrackBar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Contour_TrackBar.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Contour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Contour_TrackBar.LargeChange = 1
        Me.Contour_TrackBar.Location = New System.Drawing.Point(138, 205)
        Me.Contour_TrackBar.Name = "Contour_TrackBar"
        Me.Contour_TrackBar.Size = New System.Drawing.Size(110, 27)
        Me.Contour_TrackBar.TabIndex = 248
        Me.ToolTip1.SetToolTip(Me.Contour_TrackBar, "Rend les contours de l'image plus nets")
        '
        'TBNetteté
        '
        Me.TBNetteté.BackColor = System.Drawing.Color.MintCream
        Me.TBNetteté.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBNetteté.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TBNetteté.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBNetteté.Location = New System.Drawing.Point(253, 253)
        Me.TBNetteté.Name = "TBNetteté"
        Me.TBNetteté.ReadOnly = True
        Me.TBNetteté.Size = New System.Drawing.Size(20, 15)
        Me.TBNetteté.TabIndex = 247
        Me.TBNetteté.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBNettoyage
        '
        Me.TBNettoyage.BackColor = System.Drawing.Color.MintCream
        Me.TBNettoyage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBNettoyage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TBNettoyage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBNettoyage.Location = New System.Drawing.Point(253, 129)
        Me.TBNettoyage.Name = "TBNettoyage"
        Me.TBNettoyage.ReadOnly = True
        Me.TBNettoyage.Size = New System.Drawing.Size(20, 15)
        Me.TBNettoyage.TabIndex = 246
        Me.TBNettoyage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 251)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(119, 13)
        Me.Label36.TabIndex = 229
        Me.Label36.Text = "Accentue la netteté"
        '
        'Netteté_TrackBar
        '
        Me.Netteté_TrackBar.AutoSize = False
        Me.Netteté_TrackBar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Netteté_TrackBar.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Nettete", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Netteté_TrackBar.LargeChange = 2
        Me.Netteté_TrackBar.Location = New System.Drawing.Point(138, 247)
        Me.Netteté_TrackBar.Maximum = 15
        Me.Netteté_TrackBar.Name = "Netteté_TrackBar"
        Me.Netteté_TrackBar.Size = New System.Drawing.Size(110, 27)
        Me.Netteté_TrackBar.TabIndex = 103
        Me.Netteté_TrackBar.TickFrequency = 5
        Me.ToolTip1.SetToolTip(Me.Netteté_TrackBar, "Augmente la netteté apparente de l'image")
        '
        'Nettoie_TrackBar
        '
        Me.Nettoie_TrackBar.AutoSize = False
        Me.Nettoie_TrackBar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Nettoie_TrackBar.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Nettoie", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Nettoie_TrackBar.LargeChange = 1
        Me.Nettoie_TrackBar.Location = New System.Drawing.Point(138, 122)
        Me.Nettoie_TrackBar.Maximum = 5
        Me.Nettoie_TrackBar.Name = "Nettoie_TrackBar"
        Me.Nettoie_TrackBar.Size = New System.Drawing.Size(110, 27)
        Me.Nettoie_TrackBar.TabIndex = 102
        Me.ToolTip1.SetToolTip(Me.Nettoie_TrackBar, "Retire les taches et poussières, supprime les franges colorées sur les clips vidé" & _
                "o")
        '
        'RichTextBoxNT
        '
        Me.RichTextBoxNT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxNT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxNT.Location = New System.Drawing.Point(299, 3)
        Me.RichTextBoxNT.Name = "RichTextBoxNT"
        Me.RichTextBoxNT.ReadOnly = True
        Me.RichTextBoxNT.Size = New System.Drawing.Size(522, 550)
        Me.RichTextBoxNT.TabIndex = 228
        Me.RichTextBoxNT.Text = ""
        '
        'LabelTraitement
        '
        Me.LabelTraitement.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTraitement.Location = New System.Drawing.Point(7, 491)
        Me.LabelTraitement.Name = "LabelTraitement"
        Me.LabelTraitement.Size = New System.Drawing.Size(298, 39)
        Me.LabelTraitement.TabIndex = 131
        Me.LabelTraitement.Text = "Pas de traitement en cours."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 419)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Interpolation"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(6, 446)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(105, 30)
        Me.Label68.TabIndex = 128
        Me.Label68.Text = "Compression du fichier final"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 129)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 13)
        Me.Label38.TabIndex = 124
        Me.Label38.Text = "Nettoie"
        Me.ToolTip1.SetToolTip(Me.Label38, "Retire les taches et poussières")
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 89)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(106, 13)
        Me.Label62.TabIndex = 122
        Me.Label62.Text = "Retire les rayures"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(19, 354)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(92, 13)
        Me.Label48.TabIndex = 118
        Me.Label48.Text = "- image de fin :"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(21, 328)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(110, 13)
        Me.Label49.TabIndex = 117
        Me.Label49.Text = "- image de début :"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(6, 287)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(109, 32)
        Me.Label50.TabIndex = 116
        Me.Label50.Text = "Traitement total ou partiel du film"
        '
        'TBFin
        '
        Me.TBFin.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Fin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TBFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBFin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBFin.Location = New System.Drawing.Point(138, 351)
        Me.TBFin.Name = "TBFin"
        Me.TBFin.Size = New System.Drawing.Size(59, 20)
        Me.TBFin.TabIndex = 106
        Me.TBFin.Text = "0"
        '
        'TBDebut
        '
        Me.TBDebut.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Debut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TBDebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBDebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBDebut.Location = New System.Drawing.Point(138, 325)
        Me.TBDebut.Name = "TBDebut"
        Me.TBDebut.Size = New System.Drawing.Size(59, 20)
        Me.TBDebut.TabIndex = 105
        Me.TBDebut.Text = "0"
        '
        'ApercuNettete
        '
        Me.ApercuNettete.Checked = My.MySettings.Default.VisuNettete
        Me.ApercuNettete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ApercuNettete.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VisuNettete", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ApercuNettete.Location = New System.Drawing.Point(279, 255)
        Me.ApercuNettete.Name = "ApercuNettete"
        Me.ApercuNettete.Size = New System.Drawing.Size(15, 14)
        Me.ApercuNettete.TabIndex = 268
        Me.ApercuNettete.Text = " "
        Me.ApercuNettete.UseVisualStyleBackColor = True
        '
        'ApercuContours
        '
        Me.ApercuContours.Checked = My.MySettings.Default.VisuContours
        Me.ApercuContours.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ApercuContours.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VisuContours", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ApercuContours.Location = New System.Drawing.Point(279, 213)
        Me.ApercuContours.Name = "ApercuContours"
        Me.ApercuContours.Size = New System.Drawing.Size(15, 14)
        Me.ApercuContours.TabIndex = 267
        Me.ApercuContours.Text = " "
        Me.ApercuContours.UseVisualStyleBackColor = True
        '
        'ApercuGrain
        '
        Me.ApercuGrain.Checked = My.MySettings.Default.VisuGrain
        Me.ApercuGrain.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ApercuGrain.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VisuGrain", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ApercuGrain.Location = New System.Drawing.Point(279, 171)
        Me.ApercuGrain.Name = "ApercuGrain"
        Me.ApercuGrain.Size = New System.Drawing.Size(15, 14)
        Me.ApercuGrain.TabIndex = 266
        Me.ApercuGrain.Text = " "
        Me.ApercuGrain.UseVisualStyleBackColor = True
        '
        'ApercuNettoie
        '
        Me.ApercuNettoie.Checked = My.MySettings.Default.VisuNettoie
        Me.ApercuNettoie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ApercuNettoie.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VisuNettoie", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ApercuNettoie.Location = New System.Drawing.Point(279, 131)
        Me.ApercuNettoie.Name = "ApercuNettoie"
        Me.ApercuNettoie.Size = New System.Drawing.Size(15, 14)
        Me.ApercuNettoie.TabIndex = 265
        Me.ApercuNettoie.Text = " "
        Me.ApercuNettoie.UseVisualStyleBackColor = True
        '
        'ApercuRayures
        '
        Me.ApercuRayures.Checked = My.MySettings.Default.VisuDeraye
        Me.ApercuRayures.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ApercuRayures.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VisuDeraye", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ApercuRayures.Location = New System.Drawing.Point(279, 92)
        Me.ApercuRayures.Name = "ApercuRayures"
        Me.ApercuRayures.Size = New System.Drawing.Size(15, 14)
        Me.ApercuRayures.TabIndex = 264
        Me.ApercuRayures.Text = " "
        Me.ApercuRayures.UseVisualStyleBackColor = True
        '
        'ApercuStabilise
        '
        Me.ApercuStabilise.Checked = My.MySettings.Default.VisuStabilisation
        Me.ApercuStabilise.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VisuStabilisation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ApercuStabilise.Location = New System.Drawing.Point(279, 55)
        Me.ApercuStabilise.Name = "ApercuStabilise"
        Me.ApercuStabilise.Size = New System.Drawing.Size(15, 14)
        Me.ApercuStabilise.TabIndex = 263
        Me.ApercuStabilise.Text = " "
        Me.ApercuStabilise.UseVisualStyleBackColor = True
        '
        'CBInterpolation
        '
        Me.CBInterpolation.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Interpolation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBInterpolation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBInterpolation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBInterpolation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBInterpolation.FormattingEnabled = True
        Me.CBInterpolation.Items.AddRange(New Object() {"1-Pas d'interpolation", "2-MFlowFPS", "3-InterFrame"})
        Me.CBInterpolation.Location = New System.Drawing.Point(119, 417)
        Me.CBInterpolation.Name = "CBInterpolation"
        Me.CBInterpolation.Size = New System.Drawing.Size(154, 21)
        Me.CBInterpolation.TabIndex = 107
        Me.CBInterpolation.Text = My.MySettings.Default.Interpolation
        Me.ToolTip1.SetToolTip(Me.CBInterpolation, "Indiquer la méthode d'interpolation (ajout d'images pour atteindre la fréquence " & _
                "d'images video)")
        '
        'CBCompression
        '
        Me.CBCompression.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Compression", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBCompression.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBCompression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBCompression.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBCompression.FormattingEnabled = True
        Me.CBCompression.Items.AddRange(New Object() {"1-Xvid", "2-AVC-HD (x264vfw)", "3-AVC-HD sans perte", "4-Lagarith (sans perte)", "5-Sans compression", "6-Codec utilisateur"})
        Me.CBCompression.Location = New System.Drawing.Point(119, 451)
        Me.CBCompression.Name = "CBCompression"
        Me.CBCompression.Size = New System.Drawing.Size(154, 21)
        Me.CBCompression.TabIndex = 108
        Me.CBCompression.Text = My.MySettings.Default.Compression
        Me.ToolTip1.SetToolTip(Me.CBCompression, resources.GetString("CBCompression.ToolTip"))
        '
        'CBTraitement
        '
        Me.CBTraitement.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Traitement", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTraitement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBTraitement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBTraitement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBTraitement.FormattingEnabled = True
        Me.CBTraitement.Items.AddRange(New Object() {"1-Total", "2-Partiel"})
        Me.CBTraitement.Location = New System.Drawing.Point(138, 291)
        Me.CBTraitement.Name = "CBTraitement"
        Me.CBTraitement.Size = New System.Drawing.Size(135, 21)
        Me.CBTraitement.TabIndex = 104
        Me.CBTraitement.Text = My.MySettings.Default.Traitement
        Me.ToolTip1.SetToolTip(Me.CBTraitement, resources.GetString("CBTraitement.ToolTip"))
        '
        'TBMemMax
        '
        Me.TBMemMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBMemMax.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MemMax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TBMemMax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBMemMax.Location = New System.Drawing.Point(556, 8)
        Me.TBMemMax.Name = "TBMemMax"
        Me.TBMemMax.Size = New System.Drawing.Size(34, 20)
        Me.TBMemMax.TabIndex = 10
        Me.TBMemMax.Text = "1280"
        Me.TBMemMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(258, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Répertoire et nom du fichier brut de transfert à traiter :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Répertoire des fichiers traités :"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(508, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Mémoire"
        '
        'BTApercuSauv
        '
        Me.BTApercuSauv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTApercuSauv.BackColor = System.Drawing.Color.Aqua
        Me.BTApercuSauv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTApercuSauv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTApercuSauv.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTApercuSauv.Location = New System.Drawing.Point(655, 5)
        Me.BTApercuSauv.Name = "BTApercuSauv"
        Me.BTApercuSauv.Size = New System.Drawing.Size(90, 88)
        Me.BTApercuSauv.TabIndex = 4
        Me.BTApercuSauv.Text = "APERCU DU FILM"
        Me.BTApercuSauv.UseVisualStyleBackColor = False
        '
        'BTTraitement
        '
        Me.BTTraitement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTTraitement.BackColor = System.Drawing.Color.Lime
        Me.BTTraitement.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTTraitement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTTraitement.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTTraitement.Location = New System.Drawing.Point(748, 5)
        Me.BTTraitement.Name = "BTTraitement"
        Me.BTTraitement.Size = New System.Drawing.Size(90, 88)
        Me.BTTraitement.TabIndex = 3
        Me.BTTraitement.Text = "LANCEMENT DU TRAITEMENT"
        Me.BTTraitement.UseVisualStyleBackColor = False
        '
        'OngletActif
        '
        Me.OngletActif.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OngletActif.BackColor = System.Drawing.SystemColors.Menu
        Me.OngletActif.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OngletActif.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "OngletActif", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OngletActif.ForeColor = System.Drawing.SystemColors.Menu
        Me.OngletActif.Location = New System.Drawing.Point(487, 10)
        Me.OngletActif.Name = "OngletActif"
        Me.OngletActif.Size = New System.Drawing.Size(16, 13)
        Me.OngletActif.TabIndex = 13
        Me.OngletActif.Text = "1"
        '
        'AffichageHorizontal_CheckBox
        '
        Me.AffichageHorizontal_CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AffichageHorizontal_CheckBox.AutoSize = True
        Me.AffichageHorizontal_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AffichageHorizontal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AffichageHorizontal_CheckBox.Location = New System.Drawing.Point(630, 53)
        Me.AffichageHorizontal_CheckBox.Name = "AffichageHorizontal_CheckBox"
        Me.AffichageHorizontal_CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.AffichageHorizontal_CheckBox.TabIndex = 258
        Me.AffichageHorizontal_CheckBox.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(508, 53)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(100, 13)
        Me.Label44.TabIndex = 258
        Me.Label44.Text = "Affichage horizontal"
        '
        'Permutation_CheckBox
        '
        Me.Permutation_CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Permutation_CheckBox.AutoSize = True
        Me.Permutation_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Permutation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Permutation_CheckBox.Location = New System.Drawing.Point(630, 76)
        Me.Permutation_CheckBox.Name = "Permutation_CheckBox"
        Me.Permutation_CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Permutation_CheckBox.TabIndex = 259
        Me.Permutation_CheckBox.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(508, 76)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(119, 13)
        Me.Label45.TabIndex = 260
        Me.Label45.Text = "Permutation des images"
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(508, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 13)
        Me.Label53.TabIndex = 261
        Me.Label53.Text = "MultiThreading"
        '
        'MT_CheckBox
        '
        Me.MT_CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MT_CheckBox.AutoSize = True
        Me.MT_CheckBox.Checked = True
        Me.MT_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MT_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MultiThread", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MT_CheckBox.Location = New System.Drawing.Point(630, 30)
        Me.MT_CheckBox.Name = "MT_CheckBox"
        Me.MT_CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.MT_CheckBox.TabIndex = 262
        Me.MT_CheckBox.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LabelMemVD
        '
        Me.LabelMemVD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelMemVD.AutoSize = True
        Me.LabelMemVD.Location = New System.Drawing.Point(590, 11)
        Me.LabelMemVD.Name = "LabelMemVD"
        Me.LabelMemVD.Size = New System.Drawing.Size(57, 13)
        Me.LabelMemVD.TabIndex = 264
        Me.LabelMemVD.Text = "/ 2560 Mo"
        Me.LabelMemVD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TBRepertoireResultat
        '
        Me.TBRepertoireResultat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBRepertoireResultat.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "RepertoireResultat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TBRepertoireResultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBRepertoireResultat.Location = New System.Drawing.Point(9, 69)
        Me.TBRepertoireResultat.Name = "TBRepertoireResultat"
        Me.TBRepertoireResultat.Size = New System.Drawing.Size(494, 20)
        Me.TBRepertoireResultat.TabIndex = 2
        Me.TBRepertoireResultat.Text = My.MySettings.Default.RepertoireResultat
        '
        'TBFichBrut
        '
        Me.TBFichBrut.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBFichBrut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBFichBrut.Location = New System.Drawing.Point(9, 27)
        Me.TBFichBrut.Name = "TBFichBrut"
        Me.TBFichBrut.Size = New System.Drawing.Size(494, 20)
        Me.TBFichBrut.TabIndex = 1
        Me.TBFichBrut.Text = My.MySettings.Default.FichierBrut
        '
        'MyApplicationBindingSource
        '
        Me.MyApplicationBindingSource.DataSource = GetType(My.MyApplication)
        '
        'StudioTransfert
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(842, 711)
        Me.Controls.Add(Me.LabelMemVD)
        Me.Controls.Add(Me.MT_CheckBox)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Permutation_CheckBox)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.AffichageHorizontal_CheckBox)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.BTTraitement)
        Me.Controls.Add(Me.OngletActif)
        Me.Controls.Add(Me.BTApercuSauv)
        Me.Controls.Add(Me.TBMemMax)
        Me.Controls.Add(Me.TBRepertoireResultat)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.OngletsST)
        Me.Controls.Add(Me.TBFichBrut)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StudioTransfert"
        Me.Text = "StudioTransfert v1.2.17 Restauration films argentiques et videos"
        Me.OngletsST.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.SemiAutoBR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiAutoGR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiAutoRR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiAutoBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiAutoGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiAutoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiAutoBP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiAutoGP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SemiAutoRP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalanceR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalBR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lum_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cont_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sat_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LumR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LumP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainBR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainGR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainRR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainBP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainGP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainRP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalanceR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalanceP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalGR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalRR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalBP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalGP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecalRP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaBR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaGR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaRR_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaBP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaGP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GammaRP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReglageFinal.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stabilisation_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rayures_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grain_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contour_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Netteté_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nettoie_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.STBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyApplicationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
