Partial Class StudioTransfert
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StudioTransfert))
        '
        'ContP
        '
        Me.ContP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SatP
        '
        Me.SatP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SaturationP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SatP.DecimalPlaces = 1
        Me.SatP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SatP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SatP.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SatP.Location = New System.Drawing.Point(74, 135)
        Me.SatP.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SatP.Name = "SatP"
        Me.SatP.Size = New System.Drawing.Size(48, 20)
        Me.SatP.TabIndex = 76
        Me.ToolTip1.SetToolTip(Me.SatP, "Saturation (chaleur des couleurs)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs utiles : 0.0 à 2.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0")
        Me.SatP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LumP
        '
        Me.LumP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "LuminositeP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LumP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LumP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LumP.Location = New System.Drawing.Point(74, 191)
        Me.LumP.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.LumP.Name = "LumP"
        Me.LumP.Size = New System.Drawing.Size(48, 20)
        Me.LumP.TabIndex = 84
        Me.ToolTip1.SetToolTip(Me.LumP, "Modifie la luminosité :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs utiles : -100 à +100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   0")
        '
        'LabelRouge
        '
        Me.LabelRouge.AutoSize = True
        Me.LabelRouge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelRouge.Location = New System.Drawing.Point(9, 245)
        Me.LabelRouge.Name = "LabelRouge"
        Me.LabelRouge.Size = New System.Drawing.Size(139, 13)
        Me.LabelRouge.TabIndex = 209
        Me.LabelRouge.Text = "- Correction du ROUGE"
        '
        'LabelVert
        '
        Me.LabelVert.AutoSize = True
        Me.LabelVert.Location = New System.Drawing.Point(9, 346)
        Me.LabelVert.Name = "LabelVert"
        Me.LabelVert.Size = New System.Drawing.Size(128, 13)
        Me.LabelVert.TabIndex = 208
        Me.LabelVert.Text = "- Correction du VERT"
        '
        'LabelGainB
        '
        Me.LabelGainB.AutoSize = True
        Me.LabelGainB.Location = New System.Drawing.Point(19, 473)
        Me.LabelGainB.Name = "LabelGainB"
        Me.LabelGainB.Size = New System.Drawing.Size(33, 13)
        Me.LabelGainB.TabIndex = 206
        Me.LabelGainB.Text = "Gain"
        '
        'LabelGainG
        '
        Me.LabelGainG.AutoSize = True
        Me.LabelGainG.Location = New System.Drawing.Point(19, 371)
        Me.LabelGainG.Name = "LabelGainG"
        Me.LabelGainG.Size = New System.Drawing.Size(33, 13)
        Me.LabelGainG.TabIndex = 205
        Me.LabelGainG.Text = "Gain"
        '
        'LabelGainR
        '
        Me.LabelGainR.AutoSize = True
        Me.LabelGainR.Location = New System.Drawing.Point(19, 267)
        Me.LabelGainR.Name = "LabelGainR"
        Me.LabelGainR.Size = New System.Drawing.Size(33, 13)
        Me.LabelGainR.TabIndex = 204
        Me.LabelGainR.Text = "Gain"
        '
        'GainBR_R
        '
        Me.GainBR_R.Location = New System.Drawing.Point(335, 470)
        Me.GainBR_R.Name = "GainBR_R"
        Me.GainBR_R.Size = New System.Drawing.Size(20, 20)
        Me.GainBR_R.TabIndex = 67
        Me.GainBR_R.Text = "N"
        Me.GainBR_R.UseVisualStyleBackColor = True
        '
        'GainGR_R
        '
        Me.GainGR_R.Location = New System.Drawing.Point(335, 368)
        Me.GainGR_R.Name = "GainGR_R"
        Me.GainGR_R.Size = New System.Drawing.Size(20, 20)
        Me.GainGR_R.TabIndex = 55
        Me.GainGR_R.Text = "N"
        Me.GainGR_R.UseVisualStyleBackColor = True
        '
        'GainRR_R
        '
        Me.GainRR_R.Location = New System.Drawing.Point(335, 264)
        Me.GainRR_R.Name = "GainRR_R"
        Me.GainRR_R.Size = New System.Drawing.Size(20, 20)
        Me.GainRR_R.TabIndex = 43
        Me.GainRR_R.Text = "N"
        Me.GainRR_R.UseVisualStyleBackColor = True
        '
        'GainBR_TrackBar
        '
        Me.GainBR_TrackBar.AutoSize = False
        Me.GainBR_TrackBar.BackColor = System.Drawing.Color.Blue
        Me.GainBR_TrackBar.Location = New System.Drawing.Point(176, 467)
        Me.GainBR_TrackBar.Maximum = 600
        Me.GainBR_TrackBar.Name = "GainBR_TrackBar"
        Me.GainBR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.GainBR_TrackBar.SmallChange = 10
        Me.GainBR_TrackBar.TabIndex = 66
        Me.GainBR_TrackBar.Text = "1"
        Me.GainBR_TrackBar.TickFrequency = 50
        Me.GainBR_TrackBar.Value = 100
        '
        'GainGR_TrackBar
        '
        Me.GainGR_TrackBar.AutoSize = False
        Me.GainGR_TrackBar.BackColor = System.Drawing.Color.Lime
        Me.GainGR_TrackBar.Location = New System.Drawing.Point(176, 365)
        Me.GainGR_TrackBar.Maximum = 600
        Me.GainGR_TrackBar.Name = "GainGR_TrackBar"
        Me.GainGR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.GainGR_TrackBar.SmallChange = 10
        Me.GainGR_TrackBar.TabIndex = 54
        Me.GainGR_TrackBar.Text = "1"
        Me.GainGR_TrackBar.TickFrequency = 50
        Me.GainGR_TrackBar.Value = 100
        '
        'GainRR_TrackBar
        '
        Me.GainRR_TrackBar.AutoSize = False
        Me.GainRR_TrackBar.BackColor = System.Drawing.Color.Red
        Me.GainRR_TrackBar.Location = New System.Drawing.Point(176, 261)
        Me.GainRR_TrackBar.Maximum = 600
        Me.GainRR_TrackBar.Name = "GainRR_TrackBar"
        Me.GainRR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.GainRR_TrackBar.SmallChange = 10
        Me.GainRR_TrackBar.TabIndex = 42
        Me.GainRR_TrackBar.Text = "1"
        Me.GainRR_TrackBar.TickFrequency = 50
        Me.GainRR_TrackBar.Value = 100
        '
        'GainBR
        '
        Me.GainBR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GainBR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GainBR.DecimalPlaces = 2
        Me.GainBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainBR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GainBR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GainBR.Location = New System.Drawing.Point(126, 470)
        Me.GainBR.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.GainBR.Name = "GainBR"
        Me.GainBR.Size = New System.Drawing.Size(48, 20)
        Me.GainBR.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.GainBR, "Modifie le gain du Bleu :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs maxi  : 0.0 à 6.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GainBR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GainGR
        '
        Me.GainGR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GainGR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GainGR.DecimalPlaces = 2
        Me.GainGR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainGR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GainGR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GainGR.Location = New System.Drawing.Point(126, 368)
        Me.GainGR.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.GainGR.Name = "GainGR"
        Me.GainGR.Size = New System.Drawing.Size(48, 20)
        Me.GainGR.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.GainGR, "Modifie le gain du Vert :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.0 à 6.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :  1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GainGR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GainRR
        '
        Me.GainRR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GainRR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GainRR.DecimalPlaces = 2
        Me.GainRR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainRR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GainRR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GainRR.Location = New System.Drawing.Point(126, 264)
        Me.GainRR.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.GainRR.Name = "GainRR"
        Me.GainRR.Size = New System.Drawing.Size(48, 20)
        Me.GainRR.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.GainRR, "Modifie le gain du Rouge :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.0 à 6.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :  1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GainRR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GainBP
        '
        Me.GainBP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GainBP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GainBP.DecimalPlaces = 2
        Me.GainBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainBP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GainBP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GainBP.Location = New System.Drawing.Point(74, 470)
        Me.GainBP.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.GainBP.Name = "GainBP"
        Me.GainBP.Size = New System.Drawing.Size(48, 20)
        Me.GainBP.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.GainBP, "Modifie le gain du Bleu :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.0 à 6.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :  1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GainBP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GainGP
        '
        Me.GainGP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GainGP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GainGP.DecimalPlaces = 2
        Me.GainGP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainGP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GainGP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GainGP.Location = New System.Drawing.Point(74, 368)
        Me.GainGP.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.GainGP.Name = "GainGP"
        Me.GainGP.Size = New System.Drawing.Size(48, 20)
        Me.GainGP.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.GainGP, "Modifie le gain du Vert :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.0 à 6.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GainGP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GainRP
        '
        Me.GainRP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GainRP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GainRP.DecimalPlaces = 2
        Me.GainRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainRP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GainRP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GainRP.Location = New System.Drawing.Point(74, 264)
        Me.GainRP.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.GainRP.Name = "GainRP"
        Me.GainRP.Size = New System.Drawing.Size(48, 20)
        Me.GainRP.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.GainRP, "Modifie le gain du Rouge :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.0 à 6.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GainRP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelDecalB
        '
        Me.LabelDecalB.AutoSize = True
        Me.LabelDecalB.Location = New System.Drawing.Point(19, 501)
        Me.LabelDecalB.Name = "LabelDecalB"
        Me.LabelDecalB.Size = New System.Drawing.Size(44, 13)
        Me.LabelDecalB.TabIndex = 186
        Me.LabelDecalB.Text = "Décal."
        '
        'LabelDecalG
        '
        Me.LabelDecalG.AutoSize = True
        Me.LabelDecalG.Location = New System.Drawing.Point(19, 399)
        Me.LabelDecalG.Name = "LabelDecalG"
        Me.LabelDecalG.Size = New System.Drawing.Size(44, 13)
        Me.LabelDecalG.TabIndex = 185
        Me.LabelDecalG.Text = "Décal."
        '
        'LabelDecalR
        '
        Me.LabelDecalR.AutoSize = True
        Me.LabelDecalR.Location = New System.Drawing.Point(19, 295)
        Me.LabelDecalR.Name = "LabelDecalR"
        Me.LabelDecalR.Size = New System.Drawing.Size(44, 13)
        Me.LabelDecalR.TabIndex = 184
        Me.LabelDecalR.Text = "Décal."
        '
        'BalanceR_R
        '
        Me.BalanceR_R.Location = New System.Drawing.Point(334, 93)
        Me.BalanceR_R.Name = "BalanceR_R"
        Me.BalanceR_R.Size = New System.Drawing.Size(20, 20)
        Me.BalanceR_R.TabIndex = 23
        Me.BalanceR_R.Text = "N"
        Me.BalanceR_R.UseVisualStyleBackColor = True
        '
        'BalanceR
        '
        Me.BalanceR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BlancsAutoR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BalanceR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BalanceR.Location = New System.Drawing.Point(126, 91)
        Me.BalanceR.Name = "BalanceR"
        Me.BalanceR.Size = New System.Drawing.Size(48, 20)
        Me.BalanceR.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.BalanceR, "Niveau d'ajutement de la balance des blancs automatique")
        '
        'BalanceP
        '
        Me.BalanceP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BlancsAutoP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BalanceP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BalanceP.Location = New System.Drawing.Point(74, 91)
        Me.BalanceP.Name = "BalanceP"
        Me.BalanceP.Size = New System.Drawing.Size(47, 20)
        Me.BalanceP.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.BalanceP, "Niveau d'ajutement de la balance des blancs automatique")
        '
        'DecalBR_R
        '
        Me.DecalBR_R.Location = New System.Drawing.Point(335, 498)
        Me.DecalBR_R.Name = "DecalBR_R"
        Me.DecalBR_R.Size = New System.Drawing.Size(20, 20)
        Me.DecalBR_R.TabIndex = 71
        Me.DecalBR_R.Text = "N"
        Me.DecalBR_R.UseVisualStyleBackColor = True
        '
        'DecalGR_R
        '
        Me.DecalGR_R.Location = New System.Drawing.Point(335, 396)
        Me.DecalGR_R.Name = "DecalGR_R"
        Me.DecalGR_R.Size = New System.Drawing.Size(20, 20)
        Me.DecalGR_R.TabIndex = 59
        Me.DecalGR_R.Text = "N"
        Me.DecalGR_R.UseVisualStyleBackColor = True
        '
        'DecalRR_R
        '
        Me.DecalRR_R.Location = New System.Drawing.Point(335, 292)
        Me.DecalRR_R.Name = "DecalRR_R"
        Me.DecalRR_R.Size = New System.Drawing.Size(20, 20)
        Me.DecalRR_R.TabIndex = 47
        Me.DecalRR_R.Text = "N"
        Me.DecalRR_R.UseVisualStyleBackColor = True
        '
        'DecalGR_TrackBar
        '
        Me.DecalGR_TrackBar.AutoSize = False
        Me.DecalGR_TrackBar.BackColor = System.Drawing.Color.Lime
        Me.DecalGR_TrackBar.LargeChange = 10
        Me.DecalGR_TrackBar.Location = New System.Drawing.Point(176, 393)
        Me.DecalGR_TrackBar.Maximum = 50
        Me.DecalGR_TrackBar.Minimum = -150
        Me.DecalGR_TrackBar.Name = "DecalGR_TrackBar"
        Me.DecalGR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.DecalGR_TrackBar.SmallChange = 5
        Me.DecalGR_TrackBar.TabIndex = 58
        Me.DecalGR_TrackBar.Text = "1"
        Me.DecalGR_TrackBar.TickFrequency = 25
        '
        'DecalRR_TrackBar
        '
        Me.DecalRR_TrackBar.AutoSize = False
        Me.DecalRR_TrackBar.BackColor = System.Drawing.Color.Red
        Me.DecalRR_TrackBar.LargeChange = 10
        Me.DecalRR_TrackBar.Location = New System.Drawing.Point(176, 289)
        Me.DecalRR_TrackBar.Maximum = 50
        Me.DecalRR_TrackBar.Minimum = -150
        Me.DecalRR_TrackBar.Name = "DecalRR_TrackBar"
        Me.DecalRR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.DecalRR_TrackBar.SmallChange = 5
        Me.DecalRR_TrackBar.TabIndex = 46
        Me.DecalRR_TrackBar.Text = "1"
        Me.DecalRR_TrackBar.TickFrequency = 25
        '
        'DecalBR
        '
        Me.DecalBR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DecalBR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DecalBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DecalBR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DecalBR.Location = New System.Drawing.Point(126, 498)
        Me.DecalBR.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DecalBR.Minimum = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.DecalBR.Name = "DecalBR"
        Me.DecalBR.Size = New System.Drawing.Size(48, 20)
        Me.DecalBR.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.DecalBR, "Modifie le décalage du Bleu :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs maxi  : -150 à 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DecalGR
        '
        Me.DecalGR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DecalGR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DecalGR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DecalGR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DecalGR.Location = New System.Drawing.Point(126, 396)
        Me.DecalGR.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DecalGR.Minimum = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.DecalGR.Name = "DecalGR"
        Me.DecalGR.Size = New System.Drawing.Size(48, 20)
        Me.DecalGR.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.DecalGR, "Modifie le décalage du Vert :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : -150 à 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :  0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DecalRR
        '
        Me.DecalRR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DecalRR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DecalRR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DecalRR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DecalRR.Location = New System.Drawing.Point(126, 292)
        Me.DecalRR.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DecalRR.Minimum = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.DecalRR.Name = "DecalRR"
        Me.DecalRR.Size = New System.Drawing.Size(48, 20)
        Me.DecalRR.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.DecalRR, "Modifie le décalage du Rouge :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : -150 à 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :  0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DecalBP
        '
        Me.DecalBP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DecalBP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DecalBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DecalBP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DecalBP.Location = New System.Drawing.Point(74, 498)
        Me.DecalBP.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DecalBP.Minimum = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.DecalBP.Name = "DecalBP"
        Me.DecalBP.Size = New System.Drawing.Size(48, 20)
        Me.DecalBP.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.DecalBP, "Modifie le décalage du Bleu :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : -150 à 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :  0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DecalGP
        '
        Me.DecalGP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DecalGP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DecalGP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DecalGP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DecalGP.Location = New System.Drawing.Point(74, 396)
        Me.DecalGP.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DecalGP.Minimum = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.DecalGP.Name = "DecalGP"
        Me.DecalGP.Size = New System.Drawing.Size(48, 20)
        Me.DecalGP.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.DecalGP, "Modifie le décalage du Vert :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : -150 à 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :  0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'DecalRP
        '
        Me.DecalRP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DecalRP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DecalRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DecalRP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DecalRP.Location = New System.Drawing.Point(74, 292)
        Me.DecalRP.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DecalRP.Minimum = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.DecalRP.Name = "DecalRP"
        Me.DecalRP.Size = New System.Drawing.Size(48, 20)
        Me.DecalRP.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.DecalRP, "Modifie le décalage du Rouge :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : -150 à 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :  0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LabelHisto
        '
        Me.LabelHisto.AutoSize = True
        Me.LabelHisto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelHisto.Location = New System.Drawing.Point(1, 62)
        Me.LabelHisto.Name = "LabelHisto"
        Me.LabelHisto.Size = New System.Drawing.Size(69, 13)
        Me.LabelHisto.TabIndex = 167
        Me.LabelHisto.Text = "Egalisation"
        '
        'LabelGammaB
        '
        Me.LabelGammaB.AutoSize = True
        Me.LabelGammaB.Location = New System.Drawing.Point(19, 529)
        Me.LabelGammaB.Name = "LabelGammaB"
        Me.LabelGammaB.Size = New System.Drawing.Size(48, 13)
        Me.LabelGammaB.TabIndex = 166
        Me.LabelGammaB.Text = "Gamma"
        '
        'LabelGammaG
        '
        Me.LabelGammaG.AutoSize = True
        Me.LabelGammaG.Location = New System.Drawing.Point(19, 428)
        Me.LabelGammaG.Name = "LabelGammaG"
        Me.LabelGammaG.Size = New System.Drawing.Size(48, 13)
        Me.LabelGammaG.TabIndex = 165
        Me.LabelGammaG.Text = "Gamma"
        '
        'LabelGammaR
        '
        Me.LabelGammaR.AutoSize = True
        Me.LabelGammaR.Location = New System.Drawing.Point(19, 323)
        Me.LabelGammaR.Name = "LabelGammaR"
        Me.LabelGammaR.Size = New System.Drawing.Size(48, 13)
        Me.LabelGammaR.TabIndex = 164
        Me.LabelGammaR.Text = "Gamma"
        '
        'HistoR_R
        '
        Me.HistoR_R.Location = New System.Drawing.Point(334, 62)
        Me.HistoR_R.Name = "HistoR_R"
        Me.HistoR_R.Size = New System.Drawing.Size(20, 20)
        Me.HistoR_R.TabIndex = 27
        Me.HistoR_R.Text = "N"
        Me.HistoR_R.UseVisualStyleBackColor = True
        '
        'HistoR_TrackBar
        '
        Me.HistoR_TrackBar.AutoSize = False
        Me.HistoR_TrackBar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.HistoR_TrackBar.LargeChange = 20
        Me.HistoR_TrackBar.Location = New System.Drawing.Point(176, 58)
        Me.HistoR_TrackBar.Maximum = 100
        Me.HistoR_TrackBar.Name = "HistoR_TrackBar"
        Me.HistoR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.HistoR_TrackBar.SmallChange = 10
        Me.HistoR_TrackBar.TabIndex = 26
        Me.HistoR_TrackBar.TickFrequency = 10
        '
        'HistoR
        '
        Me.HistoR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AjusteHistoR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HistoR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HistoR.Location = New System.Drawing.Point(126, 60)
        Me.HistoR.Name = "HistoR"
        Me.HistoR.Size = New System.Drawing.Size(48, 20)
        Me.HistoR.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.HistoR, "Modifie l'intensite du gamma global :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 1.0 à 2.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'HistoP
        '
        Me.HistoP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AjusteHistoP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HistoP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HistoP.Location = New System.Drawing.Point(74, 60)
        Me.HistoP.Name = "HistoP"
        Me.HistoP.Size = New System.Drawing.Size(47, 20)
        Me.HistoP.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.HistoP, "Modifie l'intensite du gamma global :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 1.0 à 2.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GammaBR_R
        '
        Me.GammaBR_R.Location = New System.Drawing.Point(335, 526)
        Me.GammaBR_R.Name = "GammaBR_R"
        Me.GammaBR_R.Size = New System.Drawing.Size(20, 20)
        Me.GammaBR_R.TabIndex = 75
        Me.GammaBR_R.Text = "N"
        Me.GammaBR_R.UseVisualStyleBackColor = True
        '
        'GammaGR_R
        '
        Me.GammaGR_R.Location = New System.Drawing.Point(335, 425)
        Me.GammaGR_R.Name = "GammaGR_R"
        Me.GammaGR_R.Size = New System.Drawing.Size(20, 20)
        Me.GammaGR_R.TabIndex = 63
        Me.GammaGR_R.Text = "N"
        Me.GammaGR_R.UseVisualStyleBackColor = True
        '
        'GammaRR_R
        '
        Me.GammaRR_R.Location = New System.Drawing.Point(335, 320)
        Me.GammaRR_R.Name = "GammaRR_R"
        Me.GammaRR_R.Size = New System.Drawing.Size(20, 20)
        Me.GammaRR_R.TabIndex = 51
        Me.GammaRR_R.Text = "N"
        Me.GammaRR_R.UseVisualStyleBackColor = True
        '
        'GammaBR_TrackBar
        '
        Me.GammaBR_TrackBar.AutoSize = False
        Me.GammaBR_TrackBar.BackColor = System.Drawing.Color.Blue
        Me.GammaBR_TrackBar.Location = New System.Drawing.Point(176, 523)
        Me.GammaBR_TrackBar.Maximum = 400
        Me.GammaBR_TrackBar.Minimum = 10
        Me.GammaBR_TrackBar.Name = "GammaBR_TrackBar"
        Me.GammaBR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.GammaBR_TrackBar.SmallChange = 10
        Me.GammaBR_TrackBar.TabIndex = 74
        Me.GammaBR_TrackBar.Text = "1"
        Me.GammaBR_TrackBar.TickFrequency = 50
        Me.GammaBR_TrackBar.Value = 100
        '
        'GammaGR_TrackBar
        '
        Me.GammaGR_TrackBar.AutoSize = False
        Me.GammaGR_TrackBar.BackColor = System.Drawing.Color.Lime
        Me.GammaGR_TrackBar.Location = New System.Drawing.Point(176, 422)
        Me.GammaGR_TrackBar.Maximum = 400
        Me.GammaGR_TrackBar.Minimum = 10
        Me.GammaGR_TrackBar.Name = "GammaGR_TrackBar"
        Me.GammaGR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.GammaGR_TrackBar.SmallChange = 10
        Me.GammaGR_TrackBar.TabIndex = 62
        Me.GammaGR_TrackBar.Text = "1"
        Me.GammaGR_TrackBar.TickFrequency = 50
        Me.GammaGR_TrackBar.Value = 100
        '
        'GammaRR_TrackBar
        '
        Me.GammaRR_TrackBar.AutoSize = False
        Me.GammaRR_TrackBar.BackColor = System.Drawing.Color.Red
        Me.GammaRR_TrackBar.Location = New System.Drawing.Point(176, 317)
        Me.GammaRR_TrackBar.Maximum = 400
        Me.GammaRR_TrackBar.Minimum = 10
        Me.GammaRR_TrackBar.Name = "GammaRR_TrackBar"
        Me.GammaRR_TrackBar.Size = New System.Drawing.Size(155, 27)
        Me.GammaRR_TrackBar.SmallChange = 10
        Me.GammaRR_TrackBar.TabIndex = 50
        Me.GammaRR_TrackBar.Text = "1"
        Me.GammaRR_TrackBar.TickFrequency = 50
        Me.GammaRR_TrackBar.Value = 100
        '
        'GammaBR
        '
        Me.GammaBR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GammaBR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GammaBR.DecimalPlaces = 2
        Me.GammaBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GammaBR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GammaBR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GammaBR.Location = New System.Drawing.Point(126, 526)
        Me.GammaBR.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.GammaBR.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.GammaBR.Name = "GammaBR"
        Me.GammaBR.Size = New System.Drawing.Size(48, 20)
        Me.GammaBR.TabIndex = 73
        Me.ToolTip1.SetToolTip(Me.GammaBR, "Modifie l'intensite du Bleu :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs maxi  : 0.1 à 4.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0")
        Me.GammaBR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GammaGR
        '
        Me.GammaGR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GammaGR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GammaGR.DecimalPlaces = 2
        Me.GammaGR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GammaGR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GammaGR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GammaGR.Location = New System.Drawing.Point(126, 425)
        Me.GammaGR.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.GammaGR.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.GammaGR.Name = "GammaGR"
        Me.GammaGR.Size = New System.Drawing.Size(48, 20)
        Me.GammaGR.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.GammaGR, "Modifie l'intensite du Vert :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.1 à 4.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GammaGR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GammaRR
        '
        Me.GammaRR.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GammaRR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GammaRR.DecimalPlaces = 2
        Me.GammaRR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GammaRR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GammaRR.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GammaRR.Location = New System.Drawing.Point(126, 320)
        Me.GammaRR.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.GammaRR.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.GammaRR.Name = "GammaRR"
        Me.GammaRR.Size = New System.Drawing.Size(48, 20)
        Me.GammaRR.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.GammaRR, "Modifie l'intensite du Rouge :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.1 à 4.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0")
        Me.GammaRR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GammaBP
        '
        Me.GammaBP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GammaBP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GammaBP.DecimalPlaces = 2
        Me.GammaBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GammaBP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GammaBP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GammaBP.Location = New System.Drawing.Point(74, 526)
        Me.GammaBP.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.GammaBP.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.GammaBP.Name = "GammaBP"
        Me.GammaBP.Size = New System.Drawing.Size(48, 20)
        Me.GammaBP.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.GammaBP, "Modifie l'intensite du Bleu :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.1 à 4.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0")
        Me.GammaBP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GammaGP
        '
        Me.GammaGP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GammaGP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GammaGP.DecimalPlaces = 2
        Me.GammaGP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GammaGP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GammaGP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GammaGP.Location = New System.Drawing.Point(74, 425)
        Me.GammaGP.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.GammaGP.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.GammaGP.Name = "GammaGP"
        Me.GammaGP.Size = New System.Drawing.Size(48, 20)
        Me.GammaGP.TabIndex = 60
        Me.ToolTip1.SetToolTip(Me.GammaGP, "Modifie l'intensite du Vert :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.1 à 4.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GammaGP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GammaRP
        '
        Me.GammaRP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "GammaRP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GammaRP.DecimalPlaces = 2
        Me.GammaRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GammaRP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GammaRP.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GammaRP.Location = New System.Drawing.Point(74, 320)
        Me.GammaRP.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.GammaRP.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.GammaRP.Name = "GammaRP"
        Me.GammaRP.Size = New System.Drawing.Size(48, 20)
        Me.GammaRP.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.GammaRP, "Modifie l'intensite du Rouge :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeurs limite  : 0.1 à 4.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- valeur neutre :   1.0")
        Me.GammaRP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RichTextBoxCDC
        '
        Me.RichTextBoxCDC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxCDC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxCDC.Location = New System.Drawing.Point(360, 2)
        Me.RichTextBoxCDC.Name = "RichTextBoxCDC"
        Me.RichTextBoxCDC.ReadOnly = True
        Me.RichTextBoxCDC.Size = New System.Drawing.Size(460, 551)
        Me.RichTextBoxCDC.TabIndex = 229
        Me.RichTextBoxCDC.Text = ""
        '
        'LabelBalanceAuto
        '
        Me.LabelBalanceAuto.AutoSize = True
        Me.LabelBalanceAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelBalanceAuto.Location = New System.Drawing.Point(1, 92)
        Me.LabelBalanceAuto.Name = "LabelBalanceAuto"
        Me.LabelBalanceAuto.Size = New System.Drawing.Size(53, 13)
        Me.LabelBalanceAuto.TabIndex = 187
        Me.LabelBalanceAuto.Text = "Balance"
        '
        'LabelBalanceSemiAuto
        '
        Me.LabelBalanceSemiAuto.AutoSize = True
        Me.LabelBalanceSemiAuto.Location = New System.Drawing.Point(1, 93)
        Me.LabelBalanceSemiAuto.Name = "LabelBalanceSemiAuto"
        Me.LabelBalanceSemiAuto.Size = New System.Drawing.Size(53, 13)
        Me.LabelBalanceSemiAuto.TabIndex = 235
        Me.LabelBalanceSemiAuto.Text = "Balance"
        '
        'Préréglage
        '
        Me.Préréglage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Préréglage.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Préréglage.Location = New System.Drawing.Point(1, 2)
        Me.Préréglage.Name = "Préréglage"
        Me.Préréglage.Size = New System.Drawing.Size(124, 551)
        Me.Préréglage.TabIndex = 236
        Me.Préréglage.TabStop = False
        Me.Préréglage.Text = "Préréglage"
        '
        'ReglageFinal
        '
        Me.ReglageFinal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ReglageFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.ReglageFinal.Controls.Add(Me.CBCorrectionCouleurs)
        Me.ReglageFinal.Location = New System.Drawing.Point(123, 1)
        Me.ReglageFinal.Name = "ReglageFinal"
        Me.ReglageFinal.Size = New System.Drawing.Size(237, 551)
        Me.ReglageFinal.TabIndex = 237
        Me.ReglageFinal.TabStop = False
        Me.ReglageFinal.Text = "Réglage final"
        '
        'CBCorrectionCouleurs
        '
        Me.CBCorrectionCouleurs.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CorrectionCouleurs", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBCorrectionCouleurs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBCorrectionCouleurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBCorrectionCouleurs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBCorrectionCouleurs.FormattingEnabled = True
        Me.CBCorrectionCouleurs.Items.AddRange(New Object() {"1-Correction semi-automatique", "2-Correction manuelle"})
        Me.CBCorrectionCouleurs.Location = New System.Drawing.Point(55, 23)
        Me.CBCorrectionCouleurs.Name = "CBCorrectionCouleurs"
        Me.CBCorrectionCouleurs.Size = New System.Drawing.Size(176, 21)
        Me.CBCorrectionCouleurs.TabIndex = 234
        Me.CBCorrectionCouleurs.Tag = ""
        Me.CBCorrectionCouleurs.Text = My.MySettings.Default.CorrectionCouleurs
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.PictureBox1)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.TBStabilisation)
        Me.TabPage5.Controls.Add(Me.Stabilisation_TrackBar)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.CBPasses)
        Me.TabPage5.Controls.Add(Me.GrandeImage_CheckBox)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.TBRayures)
        Me.TabPage5.Controls.Add(Me.Rayures_TrackBar)
        Me.TabPage5.Controls.Add(Me.TBGrain)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.Grain_TrackBar)
        Me.TabPage5.Controls.Add(Me.TBContour)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Contour_TrackBar)
        Me.TabPage5.Controls.Add(Me.TBNetteté)
        Me.TabPage5.Controls.Add(Me.TBNettoyage)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.Netteté_TrackBar)
        Me.TabPage5.Controls.Add(Me.Nettoie_TrackBar)
        Me.TabPage5.Controls.Add(Me.RichTextBoxNT)
        Me.TabPage5.Controls.Add(Me.LabelTraitement)
        Me.TabPage5.Controls.Add(Me.Label7)
        Me.TabPage5.Controls.Add(Me.Label68)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Label62)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.TBFin)
        Me.TabPage5.Controls.Add(Me.TBDebut)
        Me.TabPage5.Controls.Add(Me.ApercuNettete)
        Me.TabPage5.Controls.Add(Me.ApercuContours)
        Me.TabPage5.Controls.Add(Me.ApercuGrain)
        Me.TabPage5.Controls.Add(Me.ApercuNettoie)
        Me.TabPage5.Controls.Add(Me.ApercuRayures)
        Me.TabPage5.Controls.Add(Me.ApercuStabilise)
        Me.TabPage5.Controls.Add(Me.CBInterpolation)
        Me.TabPage5.Controls.Add(Me.CBCompression)
        Me.TabPage5.Controls.Add(Me.CBTraitement)
        Me.TabPage5.Location = New System.Drawing.Point(4, 54)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(824, 555)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "  Nettoyage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et Traitement"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(272, 23)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 270
        Me.PictureBox1.TabStop = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(225, 19)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(47, 13)
        Me.Label47.TabIndex = 269
        Me.Label47.Text = "Aperçu"
        '
        'TBStabilisation
        '
        Me.TBStabilisation.BackColor = System.Drawing.Color.MintCream
        Me.TBStabilisation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBStabilisation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TBStabilisation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBStabilisation.Location = New System.Drawing.Point(253, 53)
        Me.TBStabilisation.Name = "TBStabilisation"
        Me.TBStabilisation.ReadOnly = True
        Me.TBStabilisation.Size = New System.Drawing.Size(20, 15)
        Me.TBStabilisation.TabIndex = 262
        Me.TBStabilisation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Stabilisation_TrackBar
        '
        Me.Stabilisation_TrackBar.AutoSize = False
        Me.Stabilisation_TrackBar.BackColor = System.Drawing.SystemColors.ControlLight
    End Sub

End Class
