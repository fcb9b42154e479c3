Partial Class StudioTransfert
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StudioTransfert))
        Me.OngletsST = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.RichTextBoxDFP = New System.Windows.Forms.RichTextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TBParamVitesseCapture = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.BTEntrelacement = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.TBParamImagesClip = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TBParamDureeClip = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TBParamVitesseCapteur = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TBParamLargeurClip = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TBParamHauteurClip = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TBParamTailleClip = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TBParamNomClip = New System.Windows.Forms.TextBox
        Me.TBParamEntrelace = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.RichTextBoxCSF = New System.Windows.Forms.RichTextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TBDecalageAudio = New System.Windows.Forms.TextBox
        Me.CBVtv = New System.Windows.Forms.ComboBox
        Me.CBVfilm = New System.Windows.Forms.ComboBox
        Me.CBArgentiqueVideo = New System.Windows.Forms.ComboBox
        Me.CBAudio = New System.Windows.Forms.ComboBox
        Me.CBCouleur = New System.Windows.Forms.ComboBox
        Me.CBType = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.CBRestaure = New System.Windows.Forms.ComboBox
        Me.BTRecadreAuto = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
        Me.TBCinemascope = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TBParamVitesseCapture2 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TBParamEntrelace2 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TBParamImagesClip2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TBParamDureeClip2 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TBParamVitesseCapteur2 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TBParamLargeurClip2 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TBParamHauteurClip2 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TBParamTailleClip2 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TBParamNomClip2 = New System.Windows.Forms.TextBox
        Me.RichTextBoxSGC = New System.Windows.Forms.RichTextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Haut = New System.Windows.Forms.Label
        Me.TBGauche = New System.Windows.Forms.TextBox
        Me.TBBas = New System.Windows.Forms.TextBox
        Me.TBDroite = New System.Windows.Forms.TextBox
        Me.TBHaut = New System.Windows.Forms.TextBox
        Me.CBCinemascope = New System.Windows.Forms.CheckBox
        Me.CBRecadre = New System.Windows.Forms.ComboBox
        Me.CBFormatImage = New System.Windows.Forms.ComboBox
        Me.CBRedresse = New System.Windows.Forms.ComboBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.LabelSABleu = New System.Windows.Forms.Label
        Me.LabelSAVert = New System.Windows.Forms.Label
        Me.LabelSARouge = New System.Windows.Forms.Label
        Me.SemiAutoBR_R = New System.Windows.Forms.Button
        Me.SemiAutoGR_R = New System.Windows.Forms.Button
        Me.SemiAutoRR_R = New System.Windows.Forms.Button
        Me.SemiAutoBR_TrackBar = New System.Windows.Forms.TrackBar
        Me.SemiAutoGR_TrackBar = New System.Windows.Forms.TrackBar
        Me.SemiAutoRR_TrackBar = New System.Windows.Forms.TrackBar
        Me.SemiAutoBR = New System.Windows.Forms.NumericUpDown
        Me.SemiAutoGR = New System.Windows.Forms.NumericUpDown
        Me.SemiAutoRR = New System.Windows.Forms.NumericUpDown
        Me.SemiAutoBP = New System.Windows.Forms.NumericUpDown
        Me.SemiAutoGP = New System.Windows.Forms.NumericUpDown
        Me.SemiAutoRP = New System.Windows.Forms.NumericUpDown
        Me.Recopie = New System.Windows.Forms.Button
        Me.Neutre_P = New System.Windows.Forms.Button
        Me.Neutre_R = New System.Windows.Forms.Button
        Me.LabelRGB = New System.Windows.Forms.Label
        Me.LabelBleu = New System.Windows.Forms.Label
        Me.BalanceR_TrackBar = New System.Windows.Forms.TrackBar
        Me.DecalBR_TrackBar = New System.Windows.Forms.TrackBar
        Me.LabelCont = New System.Windows.Forms.Label
        Me.Lum_TrackBar = New System.Windows.Forms.TrackBar
        Me.ContR_R = New System.Windows.Forms.Button
        Me.SatR_R = New System.Windows.Forms.Button
        Me.LumR_R = New System.Windows.Forms.Button
        Me.Cont_TrackBar = New System.Windows.Forms.TrackBar
        Me.Sat_TrackBar = New System.Windows.Forms.TrackBar
        Me.LabelTonalité = New System.Windows.Forms.Label
        Me.LabelSat = New System.Windows.Forms.Label
        Me.LabelLum = New System.Windows.Forms.Label
        Me.ContR = New System.Windows.Forms.NumericUpDown
        Me.SatR = New System.Windows.Forms.NumericUpDown
        Me.LumR = New System.Windows.Forms.NumericUpDown
        Me.ContP = New System.Windows.Forms.NumericUpDown
        Me.SatP = New System.Windows.Forms.NumericUpDown
        Me.LumP = New System.Windows.Forms.NumericUpDown
        Me.LabelRouge = New System.Windows.Forms.Label
        Me.LabelVert = New System.Windows.Forms.Label
        Me.LabelGainB = New System.Windows.Forms.Label
        Me.LabelGainG = New System.Windows.Forms.Label
        Me.LabelGainR = New System.Windows.Forms.Label
        Me.GainBR_R = New System.Windows.Forms.Button
        Me.GainGR_R = New System.Windows.Forms.Button
        Me.GainRR_R = New System.Windows.Forms.Button
        Me.GainBR_TrackBar = New System.Windows.Forms.TrackBar
        Me.GainGR_TrackBar = New System.Windows.Forms.TrackBar
        Me.GainRR_TrackBar = New System.Windows.Forms.TrackBar
        Me.GainBR = New System.Windows.Forms.NumericUpDown
        Me.GainGR = New System.Windows.Forms.NumericUpDown
        Me.GainRR = New System.Windows.Forms.NumericUpDown
        Me.GainBP = New System.Windows.Forms.NumericUpDown
        Me.GainGP = New System.Windows.Forms.NumericUpDown
        Me.GainRP = New System.Windows.Forms.NumericUpDown
        Me.LabelDecalB = New System.Windows.Forms.Label
        Me.LabelDecalG = New System.Windows.Forms.Label
        Me.LabelDecalR = New System.Windows.Forms.Label
        Me.BalanceR_R = New System.Windows.Forms.Button
        Me.BalanceR = New System.Windows.Forms.NumericUpDown
        Me.BalanceP = New System.Windows.Forms.NumericUpDown
        Me.DecalBR_R = New System.Windows.Forms.Button
        Me.DecalGR_R = New System.Windows.Forms.Button
        Me.DecalRR_R = New System.Windows.Forms.Button
        Me.DecalGR_TrackBar = New System.Windows.Forms.TrackBar
        Me.DecalRR_TrackBar = New System.Windows.Forms.TrackBar
        Me.DecalBR = New System.Windows.Forms.NumericUpDown
        Me.DecalGR = New System.Windows.Forms.NumericUpDown
        Me.DecalRR = New System.Windows.Forms.NumericUpDown
        Me.DecalBP = New System.Windows.Forms.NumericUpDown
        Me.DecalGP = New System.Windows.Forms.NumericUpDown
        Me.DecalRP = New System.Windows.Forms.NumericUpDown
        Me.LabelHisto = New System.Windows.Forms.Label
        Me.LabelGammaB = New System.Windows.Forms.Label
        Me.LabelGammaG = New System.Windows.Forms.Label
        Me.LabelGammaR = New System.Windows.Forms.Label
        Me.HistoR_R = New System.Windows.Forms.Button
        Me.HistoR_TrackBar = New System.Windows.Forms.TrackBar
        Me.HistoR = New System.Windows.Forms.NumericUpDown
        Me.HistoP = New System.Windows.Forms.NumericUpDown
        Me.GammaBR_R = New System.Windows.Forms.Button
        Me.GammaGR_R = New System.Windows.Forms.Button
        Me.GammaRR_R = New System.Windows.Forms.Button
        Me.GammaBR_TrackBar = New System.Windows.Forms.TrackBar
        Me.GammaGR_TrackBar = New System.Windows.Forms.TrackBar
        Me.GammaRR_TrackBar = New System.Windows.Forms.TrackBar
        Me.GammaBR = New System.Windows.Forms.NumericUpDown
        Me.GammaGR = New System.Windows.Forms.NumericUpDown
        Me.GammaRR = New System.Windows.Forms.NumericUpDown
        Me.GammaBP = New System.Windows.Forms.NumericUpDown
        Me.GammaGP = New System.Windows.Forms.NumericUpDown
        Me.GammaRP = New System.Windows.Forms.NumericUpDown
        Me.RichTextBoxCDC = New System.Windows.Forms.RichTextBox
        Me.LabelBalanceAuto = New System.Windows.Forms.Label
        Me.LabelBalanceSemiAuto = New System.Windows.Forms.Label
        Me.Préréglage = New System.Windows.Forms.GroupBox
        Me.ReglageFinal = New System.Windows.Forms.GroupBox
        Me.CBCorrectionCouleurs = New System.Windows.Forms.ComboBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TBStabilisation = New System.Windows.Forms.TextBox
        Me.Stabilisation_TrackBar = New System.Windows.Forms.TrackBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.CBPasses = New System.Windows.Forms.ComboBox
        Me.GrandeImage_CheckBox = New System.Windows.Forms.CheckBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TBRayures = New System.Windows.Forms.TextBox
        Me.Rayures_TrackBar = New System.Windows.Forms.TrackBar
        Me.TBGrain = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Grain_TrackBar = New System.Windows.Forms.TrackBar
        Me.TBContour = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Contour_TrackBar = New System.Windows.Forms.TrackBar
        Me.TBNetteté = New System.Windows.Forms.TextBox
        Me.TBNettoyage = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Netteté_TrackBar = New System.Windows.Forms.TrackBar
        Me.Nettoie_TrackBar = New System.Windows.Forms.TrackBar
        Me.RichTextBoxNT = New System.Windows.Forms.RichTextBox
        Me.LabelTraitement = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TBFin = New System.Windows.Forms.TextBox
        Me.TBDebut = New System.Windows.Forms.TextBox
        Me.ApercuNettete = New System.Windows.Forms.CheckBox
        Me.ApercuContours = New System.Windows.Forms.CheckBox
        Me.ApercuGrain = New System.Windows.Forms.CheckBox
        Me.ApercuNettoie = New System.Windows.Forms.CheckBox
        Me.ApercuRayures = New System.Windows.Forms.CheckBox
        Me.ApercuStabilise = New System.Windows.Forms.CheckBox
        Me.CBInterpolation = New System.Windows.Forms.ComboBox
        Me.CBCompression = New System.Windows.Forms.ComboBox
        Me.CBTraitement = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TBMemMax = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.BTApercuSauv = New System.Windows.Forms.Button
        Me.BTTraitement = New System.Windows.Forms.Button
        Me.OngletActif = New System.Windows.Forms.TextBox
        Me.AffichageHorizontal_CheckBox = New System.Windows.Forms.CheckBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Permutation_CheckBox = New System.Windows.Forms.CheckBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.MT_CheckBox = New System.Windows.Forms.CheckBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.DirectoryEntry1 = New System.DirectoryServices.DirectoryEntry
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.STBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelMemVD = New System.Windows.Forms.Label
        Me.TBRepertoireResultat = New System.Windows.Forms.TextBox
        Me.TBFichBrut = New System.Windows.Forms.TextBox
        Me.MyApplicationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OngletsST.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.SemiAutoBR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiAutoGR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiAutoRR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiAutoBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiAutoGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiAutoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiAutoBP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiAutoGP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SemiAutoRP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalanceR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalBR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lum_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cont_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sat_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LumR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LumP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainBR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainGR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainRR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainBP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainGP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainRP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalanceR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalanceP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalGR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalRR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalBP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalGP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecalRP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaBR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaGR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaRR_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaBP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaGP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GammaRP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReglageFinal.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stabilisation_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rayures_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grain_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contour_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Netteté_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nettoie_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.STBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyApplicationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OngletsST
        '
        Me.OngletsST.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OngletsST.Controls.Add(Me.TabPage1)
        Me.OngletsST.Controls.Add(Me.TabPage2)
        Me.OngletsST.Controls.Add(Me.TabPage3)
        Me.OngletsST.Controls.Add(Me.TabPage4)
        Me.OngletsST.Controls.Add(Me.TabPage5)
        Me.OngletsST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OngletsST.ItemSize = New System.Drawing.Size(144, 50)
        Me.OngletsST.Location = New System.Drawing.Point(6, 99)
        Me.OngletsST.Multiline = True
        Me.OngletsST.Name = "OngletsST"
        Me.OngletsST.SelectedIndex = 0
        Me.OngletsST.Size = New System.Drawing.Size(832, 613)
        Me.OngletsST.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.RichTextBoxDFP)
        Me.TabPage1.Location = New System.Drawing.Point(4, 54)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(824, 555)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "       Documentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fonctions et Processus"
        '
        'RichTextBoxDFP
        '
        Me.RichTextBoxDFP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxDFP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxDFP.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBoxDFP.Name = "RichTextBoxDFP"
        Me.RichTextBoxDFP.ReadOnly = True
        Me.RichTextBoxDFP.Size = New System.Drawing.Size(818, 550)
        Me.RichTextBoxDFP.TabIndex = 231
        Me.RichTextBoxDFP.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.RichTextBoxCSF)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.TBDecalageAudio)
        Me.TabPage2.Controls.Add(Me.CBVtv)
        Me.TabPage2.Controls.Add(Me.CBVfilm)
        Me.TabPage2.Controls.Add(Me.CBArgentiqueVideo)
        Me.TabPage2.Controls.Add(Me.CBAudio)
        Me.TabPage2.Controls.Add(Me.CBCouleur)
        Me.TabPage2.Controls.Add(Me.CBType)
        Me.TabPage2.Location = New System.Drawing.Point(4, 54)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(824, 555)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "    Caractéristiques" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "du système et du film"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.MintCream
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.TBParamVitesseCapture)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.BTEntrelacement)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.TBParamImagesClip)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TBParamDureeClip)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TBParamVitesseCapteur)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TBParamLargeurClip)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TBParamHauteurClip)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TBParamTailleClip)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.TBParamNomClip)
        Me.GroupBox1.Controls.Add(Me.TBParamEntrelace)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 315)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 231)
        Me.GroupBox1.TabIndex = 236
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Paramètres du fichier brut"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(14, 159)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(121, 13)
        Me.Label32.TabIndex = 252
        Me.Label32.Text = "Vitesse de capture :"
        '
        'TBParamVitesseCapture
        '
        Me.TBParamVitesseCapture.BackColor = System.Drawing.Color.MintCream
        Me.TBParamVitesseCapture.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamVitesseCapture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamVitesseCapture.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamVitesseCapture.Location = New System.Drawing.Point(131, 160)
        Me.TBParamVitesseCapture.Name = "TBParamVitesseCapture"
        Me.TBParamVitesseCapture.ReadOnly = True
        Me.TBParamVitesseCapture.Size = New System.Drawing.Size(112, 13)
        Me.TBParamVitesseCapture.TabIndex = 253
        Me.TBParamVitesseCapture.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(14, 204)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 13)
        Me.Label39.TabIndex = 250
        Me.Label39.Text = "Entrelacement :"
        '
        'BTEntrelacement
        '
        Me.BTEntrelacement.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTEntrelacement.Location = New System.Drawing.Point(134, 198)
        Me.BTEntrelacement.Name = "BTEntrelacement"
        Me.BTEntrelacement.Size = New System.Drawing.Size(112, 24)
        Me.BTEntrelacement.TabIndex = 237
        Me.BTEntrelacement.Text = "Analyse"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 181)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(111, 13)
        Me.Label29.TabIndex = 248
        Me.Label29.Text = "Nombre d'images :"
        '
        'TBParamImagesClip
        '
        Me.TBParamImagesClip.BackColor = System.Drawing.Color.MintCream
        Me.TBParamImagesClip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamImagesClip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamImagesClip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamImagesClip.Location = New System.Drawing.Point(131, 181)
        Me.TBParamImagesClip.Name = "TBParamImagesClip"
        Me.TBParamImagesClip.ReadOnly = True
        Me.TBParamImagesClip.Size = New System.Drawing.Size(111, 13)
        Me.TBParamImagesClip.TabIndex = 249
        Me.TBParamImagesClip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(15, 68)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 13)
        Me.Label23.TabIndex = 246
        Me.Label23.Text = "Durée :"
        '
        'TBParamDureeClip
        '
        Me.TBParamDureeClip.BackColor = System.Drawing.Color.MintCream
        Me.TBParamDureeClip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamDureeClip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamDureeClip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamDureeClip.Location = New System.Drawing.Point(88, 69)
        Me.TBParamDureeClip.Name = "TBParamDureeClip"
        Me.TBParamDureeClip.ReadOnly = True
        Me.TBParamDureeClip.Size = New System.Drawing.Size(155, 13)
        Me.TBParamDureeClip.TabIndex = 247
        Me.TBParamDureeClip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 137)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 13)
        Me.Label17.TabIndex = 244
        Me.Label17.Text = "Fréquence :"
        '
        'TBParamVitesseCapteur
        '
        Me.TBParamVitesseCapteur.BackColor = System.Drawing.Color.MintCream
        Me.TBParamVitesseCapteur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamVitesseCapteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamVitesseCapteur.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamVitesseCapteur.Location = New System.Drawing.Point(124, 138)
        Me.TBParamVitesseCapteur.Name = "TBParamVitesseCapteur"
        Me.TBParamVitesseCapteur.ReadOnly = True
        Me.TBParamVitesseCapteur.Size = New System.Drawing.Size(119, 13)
        Me.TBParamVitesseCapteur.TabIndex = 245
        Me.TBParamVitesseCapteur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 242
        Me.Label12.Text = "Largeur :"
        '
        'TBParamLargeurClip
        '
        Me.TBParamLargeurClip.BackColor = System.Drawing.Color.MintCream
        Me.TBParamLargeurClip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamLargeurClip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamLargeurClip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamLargeurClip.Location = New System.Drawing.Point(88, 91)
        Me.TBParamLargeurClip.Name = "TBParamLargeurClip"
        Me.TBParamLargeurClip.ReadOnly = True
        Me.TBParamLargeurClip.Size = New System.Drawing.Size(155, 13)
        Me.TBParamLargeurClip.TabIndex = 243
        Me.TBParamLargeurClip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 240
        Me.Label6.Text = "Hauteur :"
        '
        'TBParamHauteurClip
        '
        Me.TBParamHauteurClip.BackColor = System.Drawing.Color.MintCream
        Me.TBParamHauteurClip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamHauteurClip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamHauteurClip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamHauteurClip.Location = New System.Drawing.Point(88, 114)
        Me.TBParamHauteurClip.Name = "TBParamHauteurClip"
        Me.TBParamHauteurClip.ReadOnly = True
        Me.TBParamHauteurClip.Size = New System.Drawing.Size(155, 13)
        Me.TBParamHauteurClip.TabIndex = 241
        Me.TBParamHauteurClip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 238
        Me.Label3.Text = "Taille :"
        '
        'TBParamTailleClip
        '
        Me.TBParamTailleClip.BackColor = System.Drawing.Color.MintCream
        Me.TBParamTailleClip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamTailleClip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamTailleClip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamTailleClip.Location = New System.Drawing.Point(88, 46)
        Me.TBParamTailleClip.Name = "TBParamTailleClip"
        Me.TBParamTailleClip.ReadOnly = True
        Me.TBParamTailleClip.Size = New System.Drawing.Size(155, 13)
        Me.TBParamTailleClip.TabIndex = 239
        Me.TBParamTailleClip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 13)
        Me.Label31.TabIndex = 237
        Me.Label31.Text = "Nom :"
        '
        'TBParamNomClip
        '
        Me.TBParamNomClip.BackColor = System.Drawing.Color.MintCream
        Me.TBParamNomClip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamNomClip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamNomClip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamNomClip.Location = New System.Drawing.Point(61, 24)
        Me.TBParamNomClip.Name = "TBParamNomClip"
        Me.TBParamNomClip.ReadOnly = True
        Me.TBParamNomClip.Size = New System.Drawing.Size(182, 13)
        Me.TBParamNomClip.TabIndex = 237
        Me.TBParamNomClip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBParamEntrelace
        '
        Me.TBParamEntrelace.BackColor = System.Drawing.Color.MintCream
        Me.TBParamEntrelace.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamEntrelace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamEntrelace.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamEntrelace.Location = New System.Drawing.Point(132, 203)
        Me.TBParamEntrelace.Name = "TBParamEntrelace"
        Me.TBParamEntrelace.ReadOnly = True
        Me.TBParamEntrelace.Size = New System.Drawing.Size(111, 13)
        Me.TBParamEntrelace.TabIndex = 251
        Me.TBParamEntrelace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(249, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 13)
        Me.Label11.TabIndex = 235
        Me.Label11.Text = "i/s"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(249, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 13)
        Me.Label8.TabIndex = 234
        Me.Label8.Text = "i/s"
        '
        'RichTextBoxCSF
        '
        Me.RichTextBoxCSF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxCSF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxCSF.Location = New System.Drawing.Point(276, 3)
        Me.RichTextBoxCSF.Name = "RichTextBoxCSF"
        Me.RichTextBoxCSF.ReadOnly = True
        Me.RichTextBoxCSF.Size = New System.Drawing.Size(545, 550)
        Me.RichTextBoxCSF.TabIndex = 230
        Me.RichTextBoxCSF.Text = ""
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(9, 31)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(87, 13)
        Me.Label67.TabIndex = 128
        Me.Label67.Text = "Nature du clip"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 271)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 13)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "Décalage audio/vidéo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 231)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(145, 13)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "Film muet ou avec audio"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 191)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(159, 13)
        Me.Label15.TabIndex = 89
        Me.Label15.Text = "Film Couleur ou Noir/Blanc"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 111)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(161, 13)
        Me.Label16.TabIndex = 87
        Me.Label16.Text = "Vitesse de tournage du film"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 13)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "Téléviseur de restitution"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 71)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 77
        Me.Label18.Text = "Type du clip"
        '
        'TBDecalageAudio
        '
        Me.TBDecalageAudio.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DecalageAudio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TBDecalageAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBDecalageAudio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBDecalageAudio.Location = New System.Drawing.Point(173, 268)
        Me.TBDecalageAudio.MaxLength = 4
        Me.TBDecalageAudio.Name = "TBDecalageAudio"
        Me.TBDecalageAudio.Size = New System.Drawing.Size(95, 20)
        Me.TBDecalageAudio.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TBDecalageAudio, resources.GetString("TBDecalageAudio.ToolTip"))
        '
        'CBVtv
        '
        Me.CBVtv.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Vtv", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBVtv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBVtv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBVtv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBVtv.FormattingEnabled = True
        Me.CBVtv.Items.AddRange(New Object() {"25", "50", "29.97", "59.94"})
        Me.CBVtv.Location = New System.Drawing.Point(173, 148)
        Me.CBVtv.Name = "CBVtv"
        Me.CBVtv.Size = New System.Drawing.Size(72, 21)
        Me.CBVtv.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.CBVtv, "Indiquer la fréquence d'images du téléviseur de restitution :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " - 25 ou 50 en PAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & _
                "- 29,97 ou 59,94 en NTSC")
        '
        'CBVfilm
        '
        Me.CBVfilm.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Vfilm", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBVfilm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBVfilm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBVfilm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBVfilm.FormattingEnabled = True
        Me.CBVfilm.Items.AddRange(New Object() {"16", "16.6667", "18", "24", "25", "29.97"})
        Me.CBVfilm.Location = New System.Drawing.Point(173, 108)
        Me.CBVfilm.Name = "CBVfilm"
        Me.CBVfilm.Size = New System.Drawing.Size(72, 21)
        Me.CBVfilm.TabIndex = 3
        Me.CBVfilm.Text = My.MySettings.Default.Vfilm
        Me.ToolTip1.SetToolTip(Me.CBVfilm, resources.GetString("CBVfilm.ToolTip"))
        '
        'CBArgentiqueVideo
        '
        Me.CBArgentiqueVideo.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ArgentiqueVideo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBArgentiqueVideo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBArgentiqueVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBArgentiqueVideo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBArgentiqueVideo.FormattingEnabled = True
        Me.CBArgentiqueVideo.Items.AddRange(New Object() {"1-Argentique dans le flux", "2-Argentique < 8 i/s", "3-Argentique asservi", "4-Video"})
        Me.CBArgentiqueVideo.Location = New System.Drawing.Point(100, 28)
        Me.CBArgentiqueVideo.Name = "CBArgentiqueVideo"
        Me.CBArgentiqueVideo.Size = New System.Drawing.Size(171, 21)
        Me.CBArgentiqueVideo.TabIndex = 1
        Me.CBArgentiqueVideo.Text = My.MySettings.Default.ArgentiqueVideo
        Me.ToolTip1.SetToolTip(Me.CBArgentiqueVideo, resources.GetString("CBArgentiqueVideo.ToolTip"))
        '
        'CBAudio
        '
        Me.CBAudio.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Audio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBAudio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBAudio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBAudio.FormattingEnabled = True
        Me.CBAudio.Items.AddRange(New Object() {"1-Muet", "2-Sonore"})
        Me.CBAudio.Location = New System.Drawing.Point(173, 228)
        Me.CBAudio.Name = "CBAudio"
        Me.CBAudio.Size = New System.Drawing.Size(95, 21)
        Me.CBAudio.TabIndex = 6
        Me.CBAudio.Text = My.MySettings.Default.Audio
        Me.ToolTip1.SetToolTip(Me.CBAudio, "Indiquer :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1-Muet : coupe l' audio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2-Sonore : tran" & _
                "sfère audio/video synchro")
        '
        'CBCouleur
        '
        Me.CBCouleur.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Couleur", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBCouleur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBCouleur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBCouleur.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBCouleur.FormattingEnabled = True
        Me.CBCouleur.Items.AddRange(New Object() {"1-Couleur", "2-N & B"})
        Me.CBCouleur.Location = New System.Drawing.Point(173, 188)
        Me.CBCouleur.Name = "CBCouleur"
        Me.CBCouleur.Size = New System.Drawing.Size(95, 21)
        Me.CBCouleur.TabIndex = 5
        Me.CBCouleur.Text = My.MySettings.Default.Couleur
        Me.ToolTip1.SetToolTip(Me.CBCouleur, "Indiquer :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1-Couleur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2-Noir & blanc" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si le film est en co" & _
        "uleur, ceci le transforme en N&B.")
        '
        'CBType
        '
        Me.CBType.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBType.FormattingEnabled = True
        Me.CBType.Items.AddRange(New Object() {"1-EntrelaceBFF", "2-EntrelaceTFF", "3-Progressif", "4-Progressif deux images"})
        Me.CBType.Location = New System.Drawing.Point(100, 68)
        Me.CBType.Name = "CBType"
        Me.CBType.Size = New System.Drawing.Size(171, 21)
        Me.CBType.TabIndex = 2
        Me.CBType.Text = My.MySettings.Default.Type
        Me.ToolTip1.SetToolTip(Me.CBType, resources.GetString("CBType.ToolTip"))
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.CBRestaure)
        Me.TabPage3.Controls.Add(Me.BTRecadreAuto)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.TBCinemascope)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.RichTextBoxSGC)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Haut)
        Me.TabPage3.Controls.Add(Me.TBGauche)
        Me.TabPage3.Controls.Add(Me.TBBas)
        Me.TabPage3.Controls.Add(Me.TBDroite)
        Me.TabPage3.Controls.Add(Me.TBHaut)
        Me.TabPage3.Controls.Add(Me.CBCinemascope)
        Me.TabPage3.Controls.Add(Me.CBRecadre)
        Me.TabPage3.Controls.Add(Me.CBFormatImage)
        Me.TabPage3.Controls.Add(Me.CBRedresse)
        Me.TabPage3.Location = New System.Drawing.Point(4, 54)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(824, 555)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Géométrie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et Cadrage"
        '
        'CBRestaure
        '
        Me.CBRestaure.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Restaure", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBRestaure.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBRestaure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBRestaure.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBRestaure.FormattingEnabled = True
        Me.CBRestaure.Items.AddRange(New Object() {"1-Non", "2-PAL 4:3", "3-PAL 16:9", "4-NTSC 4:3", "5-NTSC 16:9"})
        Me.CBRestaure.Location = New System.Drawing.Point(173, 106)
        Me.CBRestaure.Name = "CBRestaure"
        Me.CBRestaure.Size = New System.Drawing.Size(108, 21)
        Me.CBRestaure.TabIndex = 269
        Me.CBRestaure.Text = My.MySettings.Default.Restaure
        Me.ToolTip1.SetToolTip(Me.CBRestaure, resources.GetString("CBRestaure.ToolTip"))
        '
        'BTRecadreAuto
        '
        Me.BTRecadreAuto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTRecadreAuto.Location = New System.Drawing.Point(191, 145)
        Me.BTRecadreAuto.Name = "BTRecadreAuto"
        Me.BTRecadreAuto.Size = New System.Drawing.Size(90, 37)
        Me.BTRecadreAuto.TabIndex = 268
        Me.BTRecadreAuto.Text = "Marges automatiques"
        Me.ToolTip1.SetToolTip(Me.BTRecadreAuto, "Suppression automatique des marges noires autour de l'image")
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(189, 262)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(52, 13)
        Me.Label52.TabIndex = 267
        Me.Label52.Text = "Rapport"
        '
        'TBCinemascope
        '
        Me.TBCinemascope.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "RapportCinemascope", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TBCinemascope.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBCinemascope.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBCinemascope.Location = New System.Drawing.Point(245, 259)
        Me.TBCinemascope.MaxLength = 4
        Me.TBCinemascope.Name = "TBCinemascope"
        Me.TBCinemascope.Size = New System.Drawing.Size(36, 20)
        Me.TBCinemascope.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TBCinemascope, resources.GetString("TBCinemascope.ToolTip"))
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(8, 263)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(126, 13)
        Me.Label51.TabIndex = 265
        Me.Label51.Text = "Film en Cinémascope"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.MintCream
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.TBParamVitesseCapture2)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.TBParamEntrelace2)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.TBParamImagesClip2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TBParamDureeClip2)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.TBParamVitesseCapteur2)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.TBParamLargeurClip2)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.TBParamHauteurClip2)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.TBParamTailleClip2)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.TBParamNomClip2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 315)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 231)
        Me.GroupBox2.TabIndex = 237
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Paramètres du fichier brut"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(14, 159)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(121, 13)
        Me.Label33.TabIndex = 254
        Me.Label33.Text = "Vitesse de capture :"
        '
        'TBParamVitesseCapture2
        '
        Me.TBParamVitesseCapture2.BackColor = System.Drawing.Color.MintCream
        Me.TBParamVitesseCapture2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBParamVitesseCapture2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBParamVitesseCapture2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBParamVitesseCapture2.Location = New System.Drawing.Point(132, 160)
        Me.TBParamVitesseCapture2.Name = "TBParamVitesseCapture2"
        Me.TBParamVitesseCapture2.ReadOnly = True
        Me.TBParamVitesseCapture2.Size = New System.Drawing.Size(110, 13)
        Me.TBParamVitesseCapture2.TabIndex = 255
        Me.TBParamVitesseCapture2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(14, 204)
        Me.Label40.Name = "Label40"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
