' Event handlers for the main form, which works from a source video and the parameters kept in
' My.Settings. On load it can import an ".ST" parameter file named on the command line, stops the
' program if the AviSynth DLL is absent, places the window and fills tabs 4 and 5 from the
' settings. After that, control changes reach My.Settings through data bindings, and each handler
' then calls either UpdateINI with the source path or ApercuSauvegarde with a tag naming the
' trigger. Choosing a new source or .ST file reruns Initialisation. The Initialized flag, set on
' activation, keeps numeric-box changes from refreshing tab 4 until Load is done.
Imports System.IO

Partial Public Class StudioTransfert
    Inherits System.Windows.Forms.Form

#Region "Evènements formulaire et chargement des valeurs =============================================================================================================="

    ''' <summary>
    ''' Runs the command-line import before the AviSynth check, so an imported file's settings are
    ''' in place even when the program then stops for a missing DLL.
    ''' </summary>
    Private Sub StudioTransfert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the first argument is read. Any argument runs Initialisation, but only one with the
        ' "ST" extension is imported first; otherwise TBFichBrut keeps its current text.
        If My.Application.CommandLineArgs.Count > 0 Then
            Dim FichierST As String = My.Application.CommandLineArgs.Item(0)
            If ExtractFileExt(FichierST) = "ST" Then
                CopieFichierConfig(FichierST)
                ' Reload reads the stored settings again, so what CopieFichierConfig leaves behind
                ' is what TBFichBrut receives from FichierBrut.
                My.Settings.Reload()
                My.Settings.Save()
                TBFichBrut.Text = My.Settings.FichierBrut
            End If
            Initialisation()
        End If

        ' Contrôle de l'existence d'AviSynth
        Dim FichierAviSynth As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
        ' On 64-bit Windows the 32-bit system folder is checked. The path is lowercased first
        ' because Replace compares case-sensitively by default, e.g. "C:\Windows\System32" becomes
        ' "c:\windows\SysWOW64".
        FichierAviSynth = IIf(Environment.Is64BitOperatingSystem, Replace(FichierAviSynth.ToLower, "system32", "SysWOW64"), FichierAviSynth)
        FichierAviSynth = FichierAviSynth + "\AviSynth.dll"
        ' Without the DLL the user is told and the process exits with code 0, so none of the setup
        ' below runs.
        If File.Exists(FichierAviSynth) = False Then
            MsgBox("ATTENTION : AviSynth n'est pas installé !" + vbCr + "Le lancement de StudioTransfert va être arrêté.", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, "Message d'erreur")
            Me.Close()
            Environment.Exit(0)
        End If
        ' Receives the full DLL path built above, not just the folder.
        ControleAviSynthMT(FichierAviSynth) ' Vérifie si AviSynthMT est installé et active le multithreading si c'est le cas.

        ' Emplacement de la fenêtre et restauration des onglets et des paramètres
        Me.SetDesktopLocation(CInt(Screen.PrimaryScreen.WorkingArea.Width / 2), 0)
        ' With the location just set, the window fills the right half of the primary screen's
        ' working area: a 1920×1040 area puts it at (960, 0) with a size of 960×1040.
        Me.Size = New System.Drawing.Size(Screen.PrimaryScreen.WorkingArea.Width / 2, Screen.PrimaryScreen.WorkingArea.Height)

        ' Enter anywhere on the form acts like a click on BTApercuSauv, which requests a preview.
        Me.AcceptButton = BTApercuSauv

        ' The number boxes bound on "Text" keep their setting when emptied (see TB_Parse).
        For Each TB As TextBox In {TBHaut, TBBas, TBGauche, TBDroite, TBMemMax, TBDecalageAudio, TBCinemascope}
            ' Each listed box must already have a binding on "Text": DataBindings("Text") returns
            ' Nothing otherwise, and attaching the handler would fail.
            AddHandler TB.DataBindings("Text").Parse, AddressOf TB_Parse
        Next

        Call AfficheDoc() ' Affiche la documentation

        ' TBCinemascope is editable only while the CinemaScope setting is on;
        ' CinemaScope_CheckBox_CheckStateChanged applies the same rule.
        TBCinemascope.Enabled = My.Settings.CinemaScope

        ' Tab 4 is filled directly here because GDG_ValueChanged ignores changes until Activated
        ' has set Initialized.
        MAJ_ValeursOnglet4()
        MAJ_ValeursOnglet5()

        My.Settings.Save()
        My.Settings.Reload()

        ' Read once at load; later changes to the setting do not update this field here.
        CorrectionCouleursActive = My.Settings.CorrectionCouleurs

        'Définition des valeurs de la base de registre de VirtualDub
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\VirtualDub.org\VirtualDub\Preferences", "Batch: Show status window", 1)
        ' ModifieRegistre is called with these fixed values under HKEY_CURRENT_USER on every load,
        ' so they are set again at each start.
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\VirtualDub.org\VirtualDub\Persistence", "Auto-size panes", 1)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\VirtualDub.org\VirtualDub\Persistence", "Pane layout mode", 2)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\VirtualDub.org\VirtualDub\Persistence", "Swap panes", 0)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\VirtualDub.org\VirtualDub\Persistence", "Vertical display", 0)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\VirtualDub.org\VirtualDub\Persistence", "Show status window", 1)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\VirtualDub.org\VirtualDub\Persistence", "Update input pane", 0)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\VirtualDub.org\VirtualDub\Persistence", "Update output pane", 1)
        ' "Mode" is the only value written as a string; the rest are integers 0, 1 or 2.
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\Lagarith", "Mode", "YV12")
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\Lagarith", "Multithread", 1)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\Lagarith", "NoUpsample", 1)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\Lagarith", "NullFrames", 1)
        ModifieRegistre("HKEY_CURRENT_USER\SoftWare\Lagarith", "SuggestRGB", 0)


    End Sub

    ''' <summary>
    ''' Opening the box's file dialog is the way a new source or a saved .ST parameter file gets
    ''' chosen.
    ''' </summary>
    Private Sub TBFichBrut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBFichBrut.Click

        Dim CheminPrecedent As String
        Dim FichierST As String
        ' Kept so the box can go back to the old path if the user refuses to load an .ST file.
        CheminPrecedent = TBFichBrut.Text
        FichierST = TBFichBrut.Text

        ' Initialise la boîte de dialogue
        OpenFileDialog1.Filter = "Video Files|*.avi;*.mpg;*.wmv;*.mov;*.mts;*.m2ts;*.m2v;*.mp4;*.ST"
        ' The filter has a single entry, so index 1 selects it.
        OpenFileDialog1.FilterIndex = 1

        ' Affiche la boîte de dialogue et si elle est validée, affiche le propriétés
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            TBFichBrut.Text = OpenFileDialog1.FileName

            ' For an .ST file, "No" restores the previous path and leaves at once: the preview
            ' process is not closed and Initialisation does not run. "Yes" imports it, and the box
            ' then shows the FichierBrut path stored in the imported settings rather than the .ST
            ' path.
            If ExtractFileExt(TBFichBrut.Text) = "ST" Then ' sélection d'un fichier de sauvegarde
                FichierST = TBFichBrut.Text
                If MsgBox("Voulez-vous charger le fichier de paramètres " + vbCr + FichierST + " ?" + vbCr + "ATTENTION : vos paramètres actuels seront écrasés !", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmation") = MsgBoxResult.No Then
                    TBFichBrut.Text = CheminPrecedent
                    Exit Sub
                Else
                    CopieFichierConfig(FichierST)
                    My.Settings.Reload()
                    My.Settings.Save()
                    TBFichBrut.Text = My.Settings.FichierBrut
                End If
            End If

            'Referme le processus Apercu s'il est toujours actif
            If ApplicationProcessApercu IsNot Nothing Then
                ' The preview process is only killed when it has an Id and is still running.
                If ApplicationProcessApercu.Id > 0 And ApplicationProcessApercu.HasExited = False Then
                    ApplicationProcessApercu.Kill()
                End If
            End If

            ' Runs for any accepted file; cancelling the dialog changes nothing.
            Call Initialisation()
        End If

    End Sub

#End Region

#Region "Procédures générales =========================================================================================================================================="


#End Region

#Region "Procédures onglet 1 ==========================================================================================================================================="

    ''' <summary>
    ''' Resets the form for the current source: tab 1 is shown, the path and CBRestaure are saved, a
    ''' stale Entrelacement.ini is removed, tabs 4 and 5 are refreshed and a preview is requested.
    ''' It is called from Load when a command-line argument is present and after a file is chosen.
    ''' </summary>
    Private Sub Initialisation()

        My.Settings.OngletActif = 1
        ' CBRestaure is set from the setting and written back after UpdateINI, so the saved value
        ' is whatever the combo accepted.
        CBRestaure.Text = My.Settings.Restaure
        ' If this changes the selected tab, TabControl_Selected runs and asks for a preview tagged
        ' "Onglet" before the one at the end of this method.
        OngletsST.SelectedIndex = 0
        UpdateINI(TBFichBrut.Text)
        My.Settings.FichierBrut = TBFichBrut.Text
        My.Settings.Restaure = CBRestaure.Text
        My.Settings.Save()
        ' Blocks the UI thread for half a second after the save, before the .ini file is removed.
        Threading.Thread.Sleep(500)

        ' suppression du fichier Entrelacement.ini pour ne pas avoir de mauvaise info dans la suite des opérations.
        Dim FichierIni As String
        ' Resolves to a StudioTransfert subfolder of the roaming application-data folder.
        FichierIni = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\StudioTransfert\Entrelacement.ini"
        If File.Exists(FichierIni) Then
            File.Delete(FichierIni)
        End If

        ' Both directions of the tab 4 sync run, values and then trackbars, so the two agree
        ' before the preview.
        MAJ_ValeursOnglet4()
        MAJ_ValeursOnglet4TrackBar()
        MAJ_ValeursOnglet5()

        LabelTraitement.Text = "Pas de traitement en cours."
        LabelTraitement.ForeColor = Color.Black

        ' Requested only after every tab has been refreshed from the settings.
        Call ApercuSauvegarde("Fichier Brut")

        RestaureProportions()

    End Sub

    ''' <summary>
    ''' Stores the chosen folder with a trailing backslash, e.g. "D:\Videos" becomes "D:\Videos\".
    ''' </summary>
    Private Sub TBRepertoireResultat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBRepertoireResultat.Click

        If FolderBrowserDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Me.TBRepertoireResultat.Text = Me.FolderBrowserDialog1.SelectedPath & "\"
        End If

    End Sub


    Private Sub TabControl_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles OngletsST.Selected
        ' Shows a 1-based tab number: index 0 displays 1.
        OngletActif.Text = e.TabPageIndex + 1
        ' Trackbars and tab 5 are refreshed before the preview so it reflects the displayed
        ' values.
        MAJ_ValeursOnglet4TrackBar()
        MAJ_ValeursOnglet5()
        Call ApercuSauvegarde("Onglet")
    End Sub

    Private Sub BTApercuSauv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTApercuSauv.Click
        ApercuSauvegarde("Aperçu")
    End Sub

    Private Sub StudioTransfert_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Raised on every activation; the first one comes after Load, and the flag stays True from
        ' then on.
        Initialized = True
    End Sub

    Private Sub Auto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ApercuSauvegarde("Changement d'index")
    End Sub

    ''' <summary>
    ''' sender is late-bound, so each listed combo needs both a SelectedIndex and a binding on
    ''' "Text".
    ''' </summary>
    Private Sub CB_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBArgentiqueVideo.SelectedValueChanged, CBAudio.SelectedValueChanged, CBCompression.SelectedValueChanged, CBCorrectionCouleurs.SelectedValueChanged, CBCouleur.SelectedValueChanged, CBFormatImage.SelectedValueChanged, CBInterpolation.SelectedValueChanged, CBPasses.SelectedValueChanged, CBRecadre.SelectedValueChanged, CBRedresse.SelectedValueChanged, CBRestaure.SelectedValueChanged, CBTraitement.SelectedValueChanged, CBType.SelectedValueChanged, CBVfilm.SelectedValueChanged, CBVtv.SelectedValueChanged
        ' Under Mono a DropDownList combo raises no TextChanged, so its "Text" binding is written
        ' here, before SelectedIndexChanged, whose handlers read the setting. A cleared list is skipped.
        If sender.SelectedIndex <> -1 Then sender.DataBindings("Text").WriteValue()
    End Sub

    ''' <summary>
    ''' For example, a box whose setting holds 8 and is emptied parses "" as non-numeric, so 8 is
    ''' written back; "12" is numeric and passes through unchanged.
    ''' </summary>
    Private Sub TB_Parse(ByVal sender As System.Object, ByVal e As ConvertEventArgs)
        ' Under Mono a "Text" binding to a number throws when its box is emptied, and the program ends;
        ' .NET Framework keeps the failed parse to itself. An empty box, or a text that is not yet a number
        ' (a lone comma in the ratio), gives back the setting's own value.
        If Not IsNumeric(e.Value) Then e.Value = My.Settings(sender.BindingMemberInfo.BindingField)
    End Sub

    ''' <summary>
    ''' Copies six tab 5 settings into their text boxes; the trackbars are not touched here.
    ''' </summary>
    Private Sub MAJ_ValeursOnglet5()

        TBStabilisation.Text = My.Settings.Stabilisation
        TBRayures.Text = My.Settings.Deraye
        TBNettoyage.Text = My.Settings.Nettoie
        TBGrain.Text = My.Settings.Grain
        TBContour.Text = My.Settings.Contour
        TBNetteté.Text = My.Settings.Nettete

    End Sub

    ''' <summary>
    ''' The colour trackbars request a preview only when the mouse is released, so a drag gives one
    ''' preview while Scroll only keeps the values in step.
    ''' </summary>
    Private Sub TrackBar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GammaBR_TrackBar.MouseUp, GammaGR_TrackBar.MouseUp, GammaRR_TrackBar.MouseUp, HistoR_TrackBar.MouseUp, BalanceR_TrackBar.MouseUp, DecalBR_TrackBar.MouseUp, DecalGR_TrackBar.MouseUp, DecalRR_TrackBar.MouseUp, GainBR_TrackBar.MouseUp, GainGR_TrackBar.MouseUp, GainRR_TrackBar.MouseUp, Lum_TrackBar.MouseUp, Cont_TrackBar.MouseUp, Sat_TrackBar.MouseUp, SemiAutoBR_TrackBar.MouseUp, SemiAutoGR_TrackBar.MouseUp, SemiAutoRR_TrackBar.MouseUp
        ApercuSauvegarde("MouseUp")
    End Sub

    Private Sub GDG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GammaRR.ValueChanged, GammaGR.ValueChanged, GammaBR.ValueChanged, HistoR.ValueChanged, BalanceR.ValueChanged, DecalRR.ValueChanged, DecalGR.ValueChanged, DecalBR.ValueChanged, GainRR.ValueChanged, GainGR.ValueChanged, GainBR.ValueChanged, SatR.ValueChanged, ContR.ValueChanged, SemiAutoRR.ValueChanged, SemiAutoGR.ValueChanged, SemiAutoBR.ValueChanged, LumR.ValueChanged
        ' Numeric boxes push their values to the trackbars, and trackbar scrolling pushes them
        ' back through MAJ_ValeursOnglet4TrackBar. Not before the form is up: Load calls it itself.
        If Not Initialized Then Exit Sub
        MAJ_ValeursOnglet4()
    End Sub

    ''' <summary>
    ''' Runs at every scroll step and syncs values only; the preview waits for TrackBar_MouseUp.
    ''' </summary>
    Private Sub GDG_TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GammaRR_TrackBar.Scroll, GammaGR_TrackBar.Scroll, GammaBR_TrackBar.Scroll, HistoR_TrackBar.Scroll, BalanceR_TrackBar.Scroll, DecalRR_TrackBar.Scroll, DecalGR_TrackBar.Scroll, DecalBR_TrackBar.Scroll, GainRR_TrackBar.Scroll, GainGR_TrackBar.Scroll, GainBR_TrackBar.Scroll, Sat_TrackBar.Scroll, Cont_TrackBar.Scroll, SemiAutoRR_TrackBar.Scroll, SemiAutoGR_TrackBar.Scroll, SemiAutoBR_TrackBar.Scroll, Lum_TrackBar.Scroll
        MAJ_ValeursOnglet4TrackBar()
    End Sub

    Private Sub Stabilisation_TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stabilisation_TrackBar.Scroll
        ' The trackbar value is copied one-to-one as text, e.g. 3 becomes "3". The preview is
        ' requested by TBStabilisation_MouseUp.
        TBStabilisation.Text = Stabilisation_TrackBar.Value
    End Sub

    Private Sub Rayures_TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rayures_TrackBar.Scroll
        TBRayures.Text = Rayures_TrackBar.Value
    End Sub

    Private Sub Nettoie_TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nettoie_TrackBar.Scroll
        TBNettoyage.Text = Nettoie_TrackBar.Value
    End Sub

    Private Sub Grain_TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grain_TrackBar.Scroll
        TBGrain.Text = Grain_TrackBar.Value
    End Sub

    Private Sub Contour_TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Contour_TrackBar.Scroll
        TBContour.Text = Contour_TrackBar.Value
    End Sub

    Private Sub Nettete_TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Netteté_TrackBar.Scroll
        TBNetteté.Text = Netteté_TrackBar.Value
    End Sub

    ''' <summary>
    ''' CBVfilm, CBType, CBVtv and CBCouleur do the same thing: call UpdateINI with the current
    ''' source path.
    ''' </summary>
    Private Sub CBVfilm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBVfilm.SelectedIndexChanged
        UpdateINI(TBFichBrut.Text)
    End Sub

    Private Sub CBType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBType.SelectedIndexChanged
        UpdateINI(TBFichBrut.Text)
    End Sub

    Private Sub CBVtv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBVtv.SelectedIndexChanged
        UpdateINI(TBFichBrut.Text)
    End Sub

    Private Sub CBCouleur_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBCouleur.SelectedIndexChanged
        UpdateINI(TBFichBrut.Text)
    End Sub


    Private Sub CBAudio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBAudio.SelectedIndexChanged
        ' Reads the setting, not the combo, so the box is enabled only when the setting already
        ' equals "2-Sonore" exactly.
        TBDecalageAudio.Enabled = My.Settings.Audio = "2-Sonore"
        UpdateINI(TBFichBrut.Text)
    End Sub

    ''' <summary>
    ''' Raised at each keystroke, so UpdateINI runs once per character typed.
    ''' </summary>
    Private Sub TBDecalageAudio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBDecalageAudio.TextChanged
        UpdateINI(TBFichBrut.Text)
    End Sub

    Private Sub CBPasses_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBPasses.SelectedIndexChanged
        UpdateINI(TBFichBrut.Text)
    End Sub

    Private Sub Affichage_CheckBox_CheckStateChanged(sender As Object, e As EventArgs) Handles AffichageHorizontal_CheckBox.CheckStateChanged
        Call ApercuSauvegarde("Affichage")
    End Sub

    Private Sub Permutation_CheckBox_CheckStateChanged(sender As Object, e As EventArgs) Handles Permutation_CheckBox.CheckStateChanged
        Call ApercuSauvegarde("Permutation")
    End Sub

    Private Sub GrandeImage_CheckBox_CheckStateChanged(sender As Object, e As EventArgs) Handles GrandeImage_CheckBox.CheckStateChanged
        Call ApercuSauvegarde("Grande image")
    End Sub

    Private Sub CinemaScope_CheckBox_CheckStateChanged(sender As Object, e As EventArgs) Handles CBCinemascope.CheckStateChanged
        ' The preview is requested before TBCinemascope's state is updated, and that state comes
        ' from the setting rather than from the checkbox.
        Call ApercuSauvegarde("Cinemascope")
        TBCinemascope.Enabled = My.Settings.CinemaScope
    End Sub


    ''' <summary>
    ''' TB_Parse keeps the stored ratio while the text is not yet numeric, e.g. a lone comma.
    ''' </summary>
    Private Sub TBCinemascope_TextChanged(sender As Object, e As EventArgs) Handles TBCinemascope.TextChanged
        UpdateINI(TBFichBrut.Text)
    End Sub

    ''' <summary>
    ''' Each tab 5 trackbar requests a preview on mouse release with its own tag.
    ''' </summary>
    Private Sub TBStabilisation_MouseUp(sender As Object, e As EventArgs) Handles Stabilisation_TrackBar.MouseUp
        ApercuSauvegarde("Stabilisation")

    End Sub

    Private Sub TBRayures_MouseUp(sender As Object, e As EventArgs) Handles Rayures_TrackBar.MouseUp
        ApercuSauvegarde("Rayures")
    End Sub

    Private Sub TBNettoie_MouseUp(sender As Object, e As EventArgs) Handles Nettoie_TrackBar.MouseUp
        ApercuSauvegarde("Nettoie")
    End Sub

    Private Sub TBGrain_MouseUp(sender As Object, e As EventArgs) Handles Grain_TrackBar.MouseUp
        ApercuSauvegarde("Grain")
    End Sub

    Private Sub TBContour_MouseUp(sender As Object, e As EventArgs) Handles Contour_TrackBar.MouseUp
        ApercuSauvegarde("Contours")
    End Sub

    Private Sub TBNetteté_MouseUp(sender As Object, e As EventArgs) Handles Netteté_TrackBar.MouseUp
        ApercuSauvegarde("Netteté")
    End Sub

    ''' <summary>
    ''' UpdateINI runs again with the current source path.
    ''' </summary>
    Private Sub CBCompression_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBCompression.SelectedIndexChanged
        UpdateINI(TBFichBrut.Text)
    End Sub

    Private Sub TBBalanceAuto_R_Click(sender As Object, e As EventArgs)
        ApercuSauvegarde("BalanceAuto R")
    End Sub

    Private Sub TBGainAuto_R_Click(sender As Object, e As EventArgs)
        ApercuSauvegarde("GainAuto R")
    End Sub

#End Region

#Region "Reset par clic-droits"

    ''' <summary>
    ''' The numeric box is reset to 1 and its trackbar to 100. Setting the box raises
    ''' GDG_ValueChanged, which refreshes tab 4. Setting the trackbar's Value in code raises no
    ''' Scroll, so it is assigned here, and the preview comes last.
    ''' </summary>
    Private Sub GammaRR_R_Click(sender As Object, e As EventArgs) Handles GammaRR_R.Click
        GammaRR.Value = 1
        GammaRR_TrackBar.Value = 100
        ApercuSauvegarde("GammaR R")
    End Sub

    Private Sub GammaGR_R_Click(sender As Object, e As EventArgs) Handles GammaGR_R.Click
        GammaGR.Value = 1
        GammaGR_TrackBar.Value = 100
        ApercuSauvegarde("GammaG R")
    End Sub

    Private Sub GammaBR_R_Click(sender As Object, e As EventArgs) Handles GammaBR_R.Click
        GammaBR.Value = 1
        GammaBR_TrackBar.Value = 100
        ApercuSauvegarde("GammaB R")
    End Sub

    ''' <summary>
    ''' Histogram, balance, offset and brightness reset to 0 on both the box and the trackbar.
    ''' </summary>
    Private Sub HistoR_R_Click(sender As Object, e As EventArgs) Handles HistoR_R.Click
        HistoR.Value = 0
        HistoR_TrackBar.Value = 0
        ApercuSauvegarde("Histo R")
    End Sub

    Private Sub BalanceR_R_Click(sender As Object, e As EventArgs) Handles BalanceR_R.Click
        BalanceR.Value = 0
        BalanceR_TrackBar.Value = 0
        ApercuSauvegarde("Balance R")
    End Sub

    Private Sub DecalRR_R_Click(sender As Object, e As EventArgs) Handles DecalRR_R.Click
        DecalRR.Value = 0
        DecalRR_TrackBar.Value = 0
        ApercuSauvegarde("DecalR R")
    End Sub

    Private Sub DecalGR_R_Click(sender As Object, e As EventArgs) Handles DecalGR_R.Click
        DecalGR.Value = 0
        DecalGR_TrackBar.Value = 0
        ApercuSauvegarde("DecalG R")
    End Sub

    Private Sub DecalBR_R_Click(sender As Object, e As EventArgs) Handles DecalBR_R.Click
        DecalBR.Value = 0
        DecalBR_TrackBar.Value = 0
        ApercuSauvegarde("DecalB R")
    End Sub

    ''' <summary>
    ''' Gains use the same pair as gamma: 1 on the box, 100 on the trackbar.
    ''' </summary>
    Private Sub GainRR_R_Click(sender As Object, e As EventArgs) Handles GainRR_R.Click
        GainRR.Value = 1
        GainRR_TrackBar.Value = 100
        ApercuSauvegarde("GainR R")
    End Sub

    Private Sub GainGR_R_Click(sender As Object, e As EventArgs) Handles GainGR_R.Click
        GainGR.Value = 1
        GainGR_TrackBar.Value = 100
        ApercuSauvegarde("GainG R")
    End Sub

    Private Sub GainBR_R_Click(sender As Object, e As EventArgs) Handles GainBR_R.Click
        GainBR.Value = 1
        GainBR_TrackBar.Value = 100
        ApercuSauvegarde("GainB R")
    End Sub

    ''' <summary>
    ''' Saturation and contrast pair 1 with 10 on the trackbar, not 100.
    ''' </summary>
    Private Sub SatR_R_Click(sender As Object, e As EventArgs) Handles SatR_R.Click
        SatR.Value = 1
        Sat_TrackBar.Value = 10
        ApercuSauvegarde("Sat R")
    End Sub

    Private Sub ContR_R_Click(sender As Object, e As EventArgs) Handles ContR_R.Click
        ContR.Value = 1
        Cont_TrackBar.Value = 10
        ApercuSauvegarde("Cont R")
    End Sub

    Private Sub LumR_R_Click(sender As Object, e As EventArgs) Handles LumR_R.Click
        LumR.Value = 0
        Lum_TrackBar.Value = 0
        ApercuSauvegarde("Lum R")
    End Sub

    ''' <summary>
    ''' The semi-auto values use 1 with 100, like gamma and gain.
    ''' </summary>
    Private Sub SemiAutoRR_R_Click(sender As Object, e As EventArgs) Handles SemiAutoRR_R.Click
        SemiAutoRR.Value = 1
        SemiAutoRR_TrackBar.Value = 100
        ApercuSauvegarde("SemiAutoR R")
    End Sub

    Private Sub SemiAutoGR_R_Click(sender As Object, e As EventArgs) Handles SemiAutoGR_R.Click
        SemiAutoGR.Value = 1
        SemiAutoGR_TrackBar.Value = 100
        ApercuSauvegarde("SemiAutoG R")
    End Sub


#End Region

#Region "Déplacement de la fenêtre"


#End Region


End Class
