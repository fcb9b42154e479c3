''' <summary>
''' Drives an external VirtualDub executable from the application folder for the live preview, the
''' full processing job, interlacing detection and crop detection, and feeds it a
''' StudioTransfert.ini built from My.Settings in the per-user working folder. UpdateINI first calls
''' AffectationFichiers, which fixes the time-stamped output names; TraitementFilm then relies on
''' those names when it copies the user configuration beside the result. Values come back from
''' VirtualDub through small "Global Name = value" files, which LectureFichier reads. The process
''' fields remember launched instances between calls, so a live preview is refreshed instead of
''' restarted. The shared ParamST collection is cleared by each routine that fills it.
''' </summary>
Module VD_link
#Region "Déclarations"
    ''' <summary>
    ''' Preview instance kept between calls, so UpdateVideo can tell whether a preview window is
    ''' still alive and refresh it with a key press instead of launching a second copy.
    ''' </summary>
    Public ApplicationProcessApercu As Process
    Private ApplicationProcessTraitement As Process
    ''' <summary>
    ''' Remembered so AnalyseEntrelacement does not start a new detection while the previous one is
    ''' still running.
    ''' </summary>
    Private ApplicationProcessEntrelacement As Process
    ''' <summary>
    ''' Started, waited on and closed by AnalyseCadrage within one call.
    ''' </summary>
    Private ApplicationProcessCadrage As Process
    Public ApplicationST As Integer
    Private VirtualDub As Integer
    ''' <summary>
    ''' Per-user working folder with a trailing backslash, so file names such as
    ''' "StudioTransfert.ini" or "Traitement.jobs" are appended directly.
    ''' </summary>
    Private PathTravail As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\"
    Private PathVirtualDub As String = Application.StartupPath & "\VirtualDub"
    Private ExeVirtualDub As String = Application.StartupPath & "\VirtualDub\VirtualDub.exe"
    Private ExeVDub As String = Application.StartupPath & "\VirtualDub\VDub.exe"
    ''' <summary>
    ''' Computed once when the module loads. AffectationFichiers recomputes both values on each
    ''' call, so these first values only last until then.
    ''' </summary>
    Private FichierBrutComplet As String = ExtractFileName(My.MySettings.Default.FichierBrut)
    Private FichierBrutExtension As String = ExtractFileExt(My.MySettings.Default.FichierBrut)
    Private FichierINIFinal As String
    ''' <summary>
    ''' Id of this program's own process, taken once at module start.
    ''' </summary>
    Public IDProcessST As Object = GetCurrentProcessId()
    ''' <summary>
    ''' File name only, without a folder. UpdateINI writes it as FichierFinal, and writes the result
    ''' folder on a separate line.
    ''' </summary>
    Private FichierAVIFinal As String
    Private FichierConfigFinal As String
    ''' <summary>
    ''' ApercuSauvegarde does nothing while this is False, so no settings file is written and no
    ''' preview is started before this flag is set.
    ''' </summary>
    Public Initialized As Boolean = False
    ''' <summary>
    ''' Shared by TraitementFilm and AnalyseCadrage. It holds the exit code of whichever VirtualDub
    ''' run finished last.
    ''' </summary>
    Private CodeDeSortie As Integer = 0
    ''' <summary>
    ''' One-based VB Collection of text lines, reused by UpdateINI and LectureSTINI. Each of them
    ''' clears it first.
    ''' </summary>
    Private ParamST As New Collection
    ''' <summary>
    ''' Used to stretch a VirtualDub window over the working area of the primary screen.
    ''' </summary>
    Declare Auto Function MoveWindow Lib "user32" _
                            (ByVal hWnd As IntPtr, _
                             ByVal x As Integer, _
                             ByVal y As Integer, _
                             ByVal nWidth As Integer, _
                             ByVal nHeight As Integer, _
                             ByVal bRepaint As Boolean) As Boolean

    ''' <summary>
    ''' Called with 3 (SW_MAXIMIZE) or 5 (SW_SHOW), the standard Win32 show commands.
    ''' </summary>
    Declare Auto Function ShowWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal nCmdShow As Integer) As Boolean

    Declare Auto Function SendMessage Lib "user32" _
    (ByVal hWnd As IntPtr, _
    ByVal msg As Integer, _
    ByVal wParam As IntPtr, _
    ByVal lParam As IntPtr) As IntPtr


    ''' <summary>
    ''' Also passed to AppActivate so focus returns to this program after a key is sent to
    ''' VirtualDub.
    ''' </summary>
    Declare Function GetCurrentProcessId Lib "kernel32" () As Integer
    Declare Function AllocConsole Lib "kernel32" () As Integer

    Declare Function FreeConsole Lib "kernel32" () As Integer

    Declare Function FindWindow _
                    Lib "user32" Alias "FindWindowA" _
                    (ByVal lpClassName As String, _
                     ByVal lpWindowName As String) As Integer

    Declare Function SetForegroundWindow Lib "user32" _
                    (ByVal hwnd As Integer) As Integer

    Declare Function BringWindowToTop Lib "user32" _
                    (ByVal hwnd As Long) As Long


    Declare Function SetFocus Lib "user32" _
                    (ByVal hwnd As Integer) As Integer
#End Region

#Region "Mise à jour du fichier aperçu"

    ''' <summary>
    ''' The Path argument only acts as a gate: an empty string prevents a new launch but still lets
    ''' an already running preview be refreshed. The first Try block decides whether a live preview
    ''' exists and, if not, launches one on Scripts\Apercu.avs. The second block then refreshes
    ''' whatever preview is running.
    ''' </summary>
    Public Sub UpdateVideo(ByVal Path As String)
        'Cette procédure met à jour l'affichage de l'aperçu avec le même programme sans relancer le logiciel complet.

        If Not IO.File.Exists(My.MySettings.Default.FichierBrut) Then Exit Sub


        '------------------------------------------------------------------------------------------------------
        'Cette partie va réveiller le logiciel VirtualDub pour appliquer les nouveaux réglages.
        'Si le logiciel n'est pas encore lancé, il est lancé avec le script d'aperçu.
        'Si le logiciel est déjà lancé, il suffit d'envoyer la touche [F2]
        'pour le réveiller.


        Dim FenetreOuverte As Boolean = False

        ' Any exception is swallowed, so a failed launch simply leaves no preview and the method
        ' continues to the refresh step.
        Try
            If Not ApplicationProcessApercu Is Nothing Then
                ' A preview counts as open only if its process has a positive Id and has not
                ' exited.
                If ApplicationProcessApercu.Id > 0 And ApplicationProcessApercu.HasExited = False Then FenetreOuverte = True
            End If
            If Not FenetreOuverte And Not Path = "" Then

                ' The script path is wrapped in quotes so that a startup folder containing spaces
                ' still reaches VirtualDub as one argument.
                If System.IO.File.Exists(ExeVirtualDub) Then
                    'Lancer le logiciel VirtualDub
                    ApplicationProcessApercu = Process.Start(ExeVirtualDub, """" & Application.StartupPath & "\Scripts\Apercu.avs" & """")

                End If

            End If
        Catch
        End Try

        ' The test below uses And rather than AndAlso, so all three parts are evaluated. When no
        ' preview was ever started, reading Id raises an error, the empty Catch absorbs it, and no
        ' key is sent.
        Try
            'Si la fenêtre est réveillée : elle est activée avec AppActivate et rafraichie avec SendKeys
            If Not ApplicationProcessApercu Is Nothing And ApplicationProcessApercu.Id > 0 And ApplicationProcessApercu.HasExited = False Then
                ' AppActivate brings the VirtualDub window forward so that SendKeys reaches it.
                ' The next call gives focus back to this program's process.
                AppActivate(ApplicationProcessApercu.Id)
                SendKeys.Send("{F2}")
                AppActivate(GetCurrentProcessId)

            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Regenerates StudioTransfert.ini from the current settings, then refreshes the preview. The
    ''' INI is written first so the refreshed preview works from the new values. If Debug.txt exists
    ''' in the startup folder, the PrgAppel label is shown first, which reveals which action
    ''' triggered the save.
    ''' </summary>
    Public Sub ApercuSauvegarde(ByVal PrgAppel As String)

        If Not Initialized Then Exit Sub
        If System.IO.File.Exists(Application.StartupPath & "\Debug.txt") Then MsgBox(PrgAppel)
        ' The raw file name comes from the main form's text box, not from the saved setting.
        ' UpdateINI returns early when that name ends in ".ST".
        UpdateINI(SOLRIVEL.StudioTransfert.TBFichBrut.Text)
        UpdateVideo(PathVirtualDub)

    End Sub
#End Region

#Region "Déclenchement du TraitementFilm"

    ''' <summary>
    ''' Checks its preconditions, saves everything through ApercuSauvegarde, and copies the user
    ''' configuration beside the output. It then asks for confirmation and runs VirtualDub on
    ''' Traitement.jobs, polling once a second to update the status label. Finally it reads the pass
    ''' durations back from DureePasses.txt and reports success or the exit code.
    ''' </summary>
    Public Sub TraitementFilm()
        '*****************************************************************************
        ' Fonction principale : Traitement du fichier brut
        ' Descriptif :
        '       Exécution automatique du logiciel VirtualDub
        '       pour les traitements suivants :
        '           - Traitement automatique
        '           - Cadrage des marges noires
        '           - Même importateur pour 16 mm/Super-8 entrelacé ou désentrelacé
        '           - Stabilisateur vidéo
        '           - Anti-scintillement
        '
        '
        ' Dans le répertoire de travail (PathTravail), on trouve :
        '       * StudioTransfert.ini :         fichier de paramétrage de StudioTransfert
        '                                       généré par StudioTransfert
        '
        '       * Clip.ini :                    fichier de paramétrage utilisé par VirtualDub
        '                                       contient les marges et bandes noires
        '                                       généré par VirtualDub
        '
        '       * FiltreEntrelacementAuto.avs : fichier script qui semi-adapte automatiquement
        '                                       la pose de filtres de désentrelacement au
        '                                       fichier en fonction des valeurs contenues dans
        '                                       la rubrique Entrelacement du fichier StudioTransfert.ini
        '                                       généré par VirtualDub
        '
        '       * Sténos VirtualDub             fichiers qui "enregistrent" un travail type sauvegardé
        '                                       et permettent de lancer automatiquement un traitement défini
        '*****************************************************************************


        Dim MessageDeFin As String
        Dim DureePasse2 As String
        Dim DureeTraitement As String

        ' Returns silently, with no message, when the executable is missing or when
        ' StudioTransfert.ini has never been written by UpdateINI.
        If System.IO.File.Exists(ExeVirtualDub) = False Or System.IO.File.Exists(PathTravail & "StudioTransfert.ini") = False Then Exit Sub


        ' AffectationFichiers appends file names directly to this folder, so besides existing it
        ' must end with a separator for the outputs to land inside it.
        If Not System.IO.Directory.Exists(My.MySettings.Default.RepertoireResultat) Then
            MsgBox("Le répertoire des fichiers traités n'est pas renseigné ou est incorrect (" & My.MySettings.Default.RepertoireResultat & ") !", MsgBoxStyle.Exclamation, "Anomalie sur le répertoire de traitement !")
            Exit Sub
        End If

        ApercuSauvegarde("Traitement")
        My.Settings.Save()
        Threading.Thread.Sleep(500)

        ' FichierConfigFinal is set only by AffectationFichiers, which is reached through
        ' ApercuSauvegarde and UpdateINI above. That call must stay before this copy. The copy
        ' places the current user configuration beside the output file.
        ' Mono's CopyFile with a UIOption copies a directory instead: the overwrite form is used.
        My.Computer.FileSystem.CopyFile(FichierConfig(), FichierConfigFinal, True)

        Dim p As Process = Nothing

        Dim MessageDeConfirmation As String
        ' Only the first character of the Compression setting is tested, e.g. "2-..." asks about
        ' AVC-HD. Any other first character, or an empty setting, falls to the user-codec
        ' question.
        Select Case Strings.Left(My.MySettings.Default.Compression, 1)
            Case "1"
                MessageDeConfirmation = "en codage xVid ?"
            Case "2"
                MessageDeConfirmation = "en codage AVC-HD ?"
            Case "3"
                MessageDeConfirmation = "en codage AVC-HD sans perte ?"
            Case "4"
                MessageDeConfirmation = "en codage Lagarith ?"
            Case "5"
                MessageDeConfirmation = "sans compression ?"
            Case Else
                MessageDeConfirmation = "en codage utilisateur ?"
        End Select

        ' Answering No returns before VirtualDub starts, but after the settings, the INI and the
        ' configuration copy have already been written.
        If MsgBox("Voulez-vous lancer le traitement du film " & vbCr & My.MySettings.Default.FichierBrut & vbCr & MessageDeConfirmation, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmation") = MsgBoxResult.No Then Exit Sub 'vbNo

        Try
            ' Traitement.jobs from the working folder is passed, quoted, after /s, along with /max
            ' and /x. The wait loop below relies on this process ending by itself.
            p = Process.Start(ExeVirtualDub, " /max /x /s """ & PathTravail & "Traitement.jobs""")
            ' The half-second pause gives the new process time to create its main window.
            ' MainWindowHandle is zero until then, and the calls below would then act on no
            ' window.
            Threading.Thread.Sleep(500)
            ' First sizes the window to the full working area of the primary screen, then
            ' maximizes it with show command 3.
            MoveWindow(p.MainWindowHandle, 0, 0, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height, True)

            ShowWindow(p.MainWindowHandle, 3)

            'Attend la fin du traitement
            Do
                ' WaitForExit(1000) returns False after one second while the process runs, so this
                ' body runs about once a second. Refresh is needed for Responding to reflect the
                ' current state, which turns the label orange or red.
                If p.HasExited = False Then
                    p.Refresh()
                    If p.Responding Then
                        StudioTransfert.LabelTraitement.Text = "Traitement en cours..."
                        StudioTransfert.LabelTraitement.ForeColor = Color.Orange
                    Else
                        StudioTransfert.LabelTraitement.Text = "Pas de réponse..."
                        StudioTransfert.LabelTraitement.ForeColor = Color.Red
                    End If
                End If
            Loop Until p.WaitForExit(1000)

            ' Read before Close in the Finally block, because Close releases the process
            ' information that ExitCode needs.
            CodeDeSortie = p.ExitCode

        Finally
            ' Releases the process handle even when Start or the loop fails. With no Catch, such
            ' an error then propagates and the messages below are skipped.
            If Not p Is Nothing Then
                p.Close()

            End If
        End Try

        StudioTransfert.LabelTraitement.Text = "Traitement terminé."
        StudioTransfert.LabelTraitement.ForeColor = Color.Lime
        ' DureePasses.txt is read through LectureFichier, so its lines must have the "Global Name
        ' = value" form. Val keeps the leading number. A missing file or key gives "", Val turns
        ' that into 0, and ConvertirSecondes shows 0 as "Instantané".
        DureePasse2 = ConvertirSecondes(Val(LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\DureePasses.txt", "DureePasse2")))
        DureeTraitement = ConvertirSecondes(Val(LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\DureePasses.txt", "DureeTraitement")))
        ' For the "4-Video" source type the closing message leaves out the second-pass duration.
        If My.MySettings.Default.ArgentiqueVideo = "4-Video" Then
            MessageDeFin = "Fin du traitement." & vbCrLf & "VirtualDub n'a retourné aucune erreur." & vbCrLf & "Durée du traitement : " & DureeTraitement
        Else
            MessageDeFin = "Fin du traitement." & vbCrLf & "VirtualDub n'a retourné aucune erreur." & vbCrLf & "Durée du traitement : " & DureeTraitement & vbCrLf & "Durée de la seconde passe : " & DureePasse2
        End If

        ' Only exit code 0 counts as success.
        If CodeDeSortie = 0 Then
            MsgBox(MessageDeFin, MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, "Traitement VirtualDub terminé")
        Else
            ' Str adds a leading space to non-negative numbers, so exit code 1 appears as "est
            ' 1." with two spaces.
            MsgBox("Un incident est survenu pendant le traitement par VirtualDub !" & vbCrLf & "Le code erreur est " & Str(CodeDeSortie) & ".", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, "Anomalie de traitement !")
        End If

        ' The label is only reset here at the end. If the user declined earlier, it keeps whatever
        ' text it had.
        StudioTransfert.LabelTraitement.Text = "Pas de traitement en cours."
        StudioTransfert.LabelTraitement.ForeColor = Color.Black
    End Sub

#End Region   '----------------------------------------------- TraitementFilm

#Region "Générateur du fichier Studiotransfert.ini de paramètres"
    ''' <summary>
    ''' Rebuilds StudioTransfert.ini in the working folder from scratch. It refreshes the output
    ''' names with AffectationFichiers, collects one "Global Name = value" line per setting in
    ''' ParamST, then overwrites the file with those lines in order. Files whose extension is "ST"
    ''' are treated as saved configurations, not raw video, and produce no INI.
    ''' </summary>
    Public Sub UpdateINI(ByVal NomDuFichierBrut As String)

        If ExtractFileExt(NomDuFichierBrut) = "ST" Then
            Exit Sub
        End If

        ' Must run before the lines are built, because it sets FichierAVIFinal, which is written
        ' as FichierFinal below.
        AffectationFichiers()

        Dim CanalEcriture As System.IO.StreamWriter
        Dim Numerateur_Vtv As Integer = 25
        Dim I As Integer
        Dim Denominateur_Vtv As String

        ' Cleared so that lines from an earlier call, or from LectureSTINI, are not written again.
        ParamST.Clear()
        ParamST.Add("# Début du fichier StudioTransfert.ini ------- #")
        ParamST.Add("Global VersionWindows = """ & Environment.OSVersion.ToString & """")
        ParamST.Add("Global RepertoireResultat = """ & My.MySettings.Default.RepertoireResultat & """")
        ParamST.Add("Global FichierBrut = """ & NomDuFichierBrut & """")
        ParamST.Add("Global FichierFinal = """ & FichierAVIFinal & """")
        ' Str always uses "." as the decimal separator and adds a leading space for positive
        ' values, e.g. Str(2.5) gives " 2.5", whatever the user's culture.
        ParamST.Add("Global MemMax = " & Str(My.MySettings.Default.MemMax))
        ParamST.Add("Global MultiThreading = " & IIf(My.MySettings.Default.MultiThread, "1", "0"))
        ' Settings stored as "N-label" text keep only their leading digit, e.g. "2-..." is written
        ' as 2.
        ParamST.Add("Global Passe = " & Strings.Left(My.MySettings.Default.Passe, 1))
        ParamST.Add("Global AffichageHorizontal = " & IIf(My.MySettings.Default.AffichageHorizontal, "1", "0"))
        ParamST.Add("Global Permutation = " & IIf(My.MySettings.Default.Permutation, "1", "0"))
        ParamST.Add("Global OngletActif = " & Strings.Left(My.MySettings.Default.OngletActif, 1))
        ParamST.Add("Global Methode = " & Strings.Left(My.MySettings.Default.Methode, 1))
        ParamST.Add("Global Type = " & Strings.Left(My.MySettings.Default.Type, 1))
        ' The rate becomes a fraction NumVtv/DenomVtv: "29.97" gives 30000/1001, "59.94" gives
        ' 60000/1001, and "25" gives 25/1. Any other value must be text that CInt can convert.
        Select Case My.MySettings.Default.Vtv
            Case "29.97"
                Numerateur_Vtv = 30000
            Case "59.94"
                Numerateur_Vtv = 60000
            Case Else
                Numerateur_Vtv = CInt(My.MySettings.Default.Vtv)
        End Select

        If My.MySettings.Default.Vtv = "29.97" Or My.MySettings.Default.Vtv = "59.94" Then
            Denominateur_Vtv = "1001"
        Else
            Denominateur_Vtv = "1"
        End If

        ParamST.Add("Global NumVtv = " & Numerateur_Vtv)
        ParamST.Add("Global DenomVtv = " & Denominateur_Vtv)


        ParamST.Add("Global ArgentiqueVideo = " & Strings.Left(My.MySettings.Default.ArgentiqueVideo, 1))
        ParamST.Add("Global Vfilm = " & My.MySettings.Default.Vfilm)
        ParamST.Add("Global Couleur = " & Strings.Left(My.MySettings.Default.Couleur, 1))
        ParamST.Add("Global Audio = " & Strings.Left(My.MySettings.Default.Audio, 1))
        ParamST.Add("Global DecalageAudio = " & Str(My.MySettings.Default.DecalageAudio))
        ParamST.Add("Global Redresse = " & Strings.Left(My.MySettings.Default.Redresse, 1))
        ParamST.Add("Global Recadre = " & Strings.Left(My.MySettings.Default.Recadre, 1))
        ParamST.Add("Global Haut = " & Str(My.MySettings.Default.Haut))
        ParamST.Add("Global Bas = " & Str(My.MySettings.Default.Bas))
        ParamST.Add("Global Gauche = " & Str(My.MySettings.Default.Gauche))
        ParamST.Add("Global Droite = " & Str(My.MySettings.Default.Droite))
        ' An empty Restaure setting is written as 1 rather than as an empty value.
        ParamST.Add("Global Restaure = " & IIf(Strings.Left(My.MySettings.Default.Restaure, 1) = "", "1", Strings.Left(My.MySettings.Default.Restaure, 1)))
        ParamST.Add("Global FormatImage = " & Strings.Left(My.MySettings.Default.FormatImage, 1))
        ParamST.Add("Global CinemaScope = " & IIf(My.MySettings.Default.CinemaScope, "1", "0"))
        ParamST.Add("Global RapportCinemaScope = " & Str(My.MySettings.Default.RapportCinemascope))
        ' These gain and white-balance values, like Vfilm, Debut and Fin, are concatenated as they
        ' are, without Str.
        ParamST.Add("Global GainAutoP = " & My.MySettings.Default.GainAutoP)
        ParamST.Add("Global GainAutoR = " & My.MySettings.Default.GainAutoR)
        ParamST.Add("Global BlancsAutoP = " & My.MySettings.Default.BlancsAutoP)
        ParamST.Add("Global BlancsAutoR = " & My.MySettings.Default.BlancsAutoR)
        ParamST.Add("Global AjusteHistoP = " & My.MySettings.Default.AjusteHistoP)
        ParamST.Add("Global AjusteHistoR = " & My.MySettings.Default.AjusteHistoR)
        ParamST.Add("Global CorrectionCouleurs = " & Strings.Left(My.MySettings.Default.CorrectionCouleurs, 1))
        ParamST.Add("Global SaturationP = " & Str(My.MySettings.Default.SaturationP))
        ParamST.Add("Global SaturationR = " & Str(My.MySettings.Default.SaturationR))
        ParamST.Add("Global ContrasteP = " & Str(My.MySettings.Default.ContrasteP))
        ParamST.Add("Global ContrasteR = " & Str(My.MySettings.Default.ContrasteR))
        ParamST.Add("Global LuminositeP = " & Str(My.MySettings.Default.LuminositeP))
        ParamST.Add("Global LuminositeR = " & Str(My.MySettings.Default.LuminositeR))
        ParamST.Add("Global SemiAutoRP = " & Str(My.MySettings.Default.SemiAutoRP))
        ParamST.Add("Global SemiAutoGP = " & Str(My.MySettings.Default.SemiAutoGP))
        ParamST.Add("Global SemiAutoBP = " & Str(My.MySettings.Default.SemiAutoBP))
        ParamST.Add("Global SemiAutoRR = " & Str(My.MySettings.Default.SemiAutoRR))
        ParamST.Add("Global SemiAutoGR = " & Str(My.MySettings.Default.SemiAutoGR))
        ParamST.Add("Global SemiAutoBR = " & Str(My.MySettings.Default.SemiAutoBR))
        ParamST.Add("Global GainRP = " & Str(My.MySettings.Default.GainRP))
        ParamST.Add("Global GainGP = " & Str(My.MySettings.Default.GainGP))
        ParamST.Add("Global GainBP = " & Str(My.MySettings.Default.GainBP))
        ParamST.Add("Global GainP = " & Str(My.MySettings.Default.GainP))
        ParamST.Add("Global GainRR = " & Str(My.MySettings.Default.GainRR))
        ParamST.Add("Global GainGR = " & Str(My.MySettings.Default.GainGR))
        ParamST.Add("Global GainBR = " & Str(My.MySettings.Default.GainBR))
        ParamST.Add("Global GainR = " & Str(My.MySettings.Default.GainR))
        ParamST.Add("Global DecalRP = " & Str(My.MySettings.Default.DecalRP))
        ParamST.Add("Global DecalGP = " & Str(My.MySettings.Default.DecalGP))
        ParamST.Add("Global DecalBP = " & Str(My.MySettings.Default.DecalBP))
        ParamST.Add("Global DecalP = " & Str(My.MySettings.Default.DecalP))
        ParamST.Add("Global DecalRR = " & Str(My.MySettings.Default.DecalRR))
        ParamST.Add("Global DecalGR = " & Str(My.MySettings.Default.DecalGR))
        ParamST.Add("Global DecalBR = " & Str(My.MySettings.Default.DecalBR))
        ParamST.Add("Global DecalR = " & Str(My.MySettings.Default.DecalR))
        ParamST.Add("Global GammaRP = " & Str(My.MySettings.Default.GammaRP))
        ParamST.Add("Global GammaGP = " & Str(My.MySettings.Default.GammaGP))
        ParamST.Add("Global GammaBP = " & Str(My.MySettings.Default.GammaBP))
        ParamST.Add("Global GammaP = " & Str(My.MySettings.Default.GammaP))
        ParamST.Add("Global GammaRR = " & Str(My.MySettings.Default.GammaRR))
        ParamST.Add("Global GammaGR = " & Str(My.MySettings.Default.GammaGR))
        ParamST.Add("Global GammaBR = " & Str(My.MySettings.Default.GammaBR))
        ParamST.Add("Global GammaR = " & Str(My.MySettings.Default.GammaR))
        ParamST.Add("Global GrandeImage = " & IIf(My.MySettings.Default.GrandeImage, "1", "0"))
        ParamST.Add("Global Stabilise = " & Str(My.MySettings.Default.Stabilisation))
        ParamST.Add("Global VisuStabilisation = " & IIf(My.MySettings.Default.VisuStabilisation, "1", "0"))
        ParamST.Add("Global Deraye = " & Str(My.MySettings.Default.Deraye))
        ParamST.Add("Global VisuDeraye = " & IIf(My.MySettings.Default.VisuDeraye, "1", "0"))
        ParamST.Add("Global Nettoie = " & Str(My.MySettings.Default.Nettoie))
        ParamST.Add("Global VisuNettoie = " & IIf(My.MySettings.Default.VisuNettoie, "1", "0"))
        ParamST.Add("Global Grain = " & Str(My.MySettings.Default.Grain))
        ParamST.Add("Global VisuGrain = " & IIf(My.MySettings.Default.VisuGrain, "1", "0"))
        ParamST.Add("Global Contour = " & Str(My.MySettings.Default.Contour))
        ParamST.Add("Global VisuContours = " & IIf(My.MySettings.Default.VisuContours, "1", "0"))
        ParamST.Add("Global Nettete = " & Str(My.MySettings.Default.Nettete))
        ParamST.Add("Global VisuNettete = " & IIf(My.MySettings.Default.VisuNettete, "1", "0"))
        ParamST.Add("Global Traitement = " & Strings.Left(My.MySettings.Default.Traitement, 1))
        ParamST.Add("Global Debut = " & My.MySettings.Default.Debut)
        ParamST.Add("Global Fin = " & My.MySettings.Default.Fin)
        ParamST.Add("Global Interpolation = " & Strings.Left(My.MySettings.Default.Interpolation, 1))
        ParamST.Add("Global Compression = " & Strings.Left(My.MySettings.Default.Compression, 1))
        ParamST.Add("# Fin du fichier StudioTransfert.ini---------- #")

        ' This StreamWriter constructor replaces any existing file and writes UTF-8 without a byte
        ' order mark.
        CanalEcriture = New System.IO.StreamWriter(PathTravail & "StudioTransfert.ini")
        ' The Collection index starts at 1, so the lines come out in the order they were added.
        For I = 1 To ParamST.Count
            CanalEcriture.WriteLine(ParamST(I))
        Next
        CanalEcriture.Flush()
        CanalEcriture.Close()


    End Sub

    ''' <summary>
    ''' Reads the file up to its first empty line and splits each line into the text before the
    ''' first "=" and the text after the last "=". It keeps each pair in ParamST, shows it, then
    ''' writes the kept lines back over the same file. Spaces are not trimmed, so "Global Passe = 2"
    ''' is stored as "Global Passe " and " 2" and written back unchanged. Lines after the first
    ''' empty line are not written back.
    ''' </summary>
    Public Sub LectureSTINI(ByVal LitFichierSTINI As String)
        Dim cLigneCourante As String
        Dim cValeurPropriete As String
        Dim cVariablePropriete As String
        Dim R As Integer

        ParamST.Clear()
        Dim MonCanalDeLectureParDefaut As System.IO.StreamReader = _
          My.Computer.FileSystem.OpenTextFileReader(LitFichierSTINI)

        cLigneCourante = MonCanalDeLectureParDefaut.ReadLine
        Do While Len(cLigneCourante) <> 0
            cVariablePropriete = Mid(cLigneCourante, 1, InStr(cLigneCourante, "=") - 1)
            cValeurPropriete = Mid(cLigneCourante, InStrRev(cLigneCourante, "=") + 1)
            ParamST.Add(cVariablePropriete & "=" & cValeurPropriete)

            MsgBox("The line of the file is " & cLigneCourante & vbCrLf & cVariablePropriete & "=" & cValeurPropriete)

            cLigneCourante = MonCanalDeLectureParDefaut.ReadLine
        Loop
        ' The file is closed before it is written again, and the first line replaces its content.
        MonCanalDeLectureParDefaut.Close()
        ' Encoding.ASCII turns accented characters such as "é" into "?" in the rewritten file.
        For R = 1 To ParamST.Count
            My.Computer.FileSystem.WriteAllText(LitFichierSTINI, ParamST.Item(R) & vbCrLf, R > 1, System.Text.Encoding.ASCII)
        Next R
    End Sub
#End Region  '------------------------------------------ Générateur du fichier Studiotransfert.ini de paramètres

#Region "Lecture du fichier Studiotransfert.ini de paramètres"
    ''' <summary>
    ''' Scans the file up to its first empty line for lines that begin with "Global " followed by
    ''' LitVariable, and returns the text after the last "=" on the last such line. Returns "" when
    ''' nothing matches. The value is not trimmed: "Global NumVtv = 25" gives " 25", which Val and
    ''' the text boxes accept as it stands.
    ''' </summary>
    Public Function LectureFichier(ByVal LitFichier As String, ByVal LitVariable As String)

        Dim cLigneCourante As String
        Dim cValeurPropriete As String
        Dim cVariablePropriete As String
        Dim cTrouve As String
        ' A file not written yet (Clip.ini before the first preview) reads like a missing name.
        If Not System.IO.File.Exists(LitFichier) Then Return ""
        Dim MonCanalDeLectureParDefaut As System.IO.StreamReader = _
          My.Computer.FileSystem.OpenTextFileReader(LitFichier)
        cVariablePropriete = ""
        cValeurPropriete = ""
        cTrouve = ""
        cLigneCourante = MonCanalDeLectureParDefaut.ReadLine
        Do While Len(cLigneCourante) <> 0

            ' This is a prefix test, so "Gain" would also match "Global GainAutoP". Callers such
            ' as AnalyseCadrage add a trailing space to the name, e.g. "AutoHautClip ", so that
            ' only the exact key matches.
            If Left(cLigneCourante, 7 + Len(LitVariable)) = "Global " & LitVariable Then
                cVariablePropriete = Mid(cLigneCourante, 1, InStr(cLigneCourante, "=") - 1)
                cValeurPropriete = Mid(cLigneCourante, InStrRev(cLigneCourante, "=") + 1)
                cTrouve = cValeurPropriete
            End If
            cLigneCourante = MonCanalDeLectureParDefaut.ReadLine
        Loop
        MonCanalDeLectureParDefaut.Close()
        Return cTrouve

    End Function
#End Region

#Region "Affectation des noms des fichiers StudioTransfert et avidemux"
    ''' <summary>
    ''' Builds the output names from the raw file's name without its extension, plus a time stamp
    ''' shaped "MMdd-HHhmm". A file "film.avi" handled at 9:05 gives "film-MMdd-09h05.avi", with
    ''' MMdd taken from the current day. When the raw file is missing it returns early, and the
    ''' names from the previous call stay in place.
    ''' </summary>
    Public Sub AffectationFichiers()

        If Not System.IO.File.Exists(My.MySettings.Default.FichierBrut) Then Exit Sub

        Dim Temps As String = Format(Now, "MMdd") & "-" & Format(Now, "HH") & "h" & Format(Now, "mm")

        'Extraction du nom et de l'extension du fichier original
        FichierBrutComplet = ExtractFileName(My.MySettings.Default.FichierBrut)
        ' Subtracting the extension length plus one removes the dot as well, so "film.avi" keeps
        ' "film".
        FichierBrutExtension = ExtractFileExt(My.MySettings.Default.FichierBrut)

        'Construction du nom du fichier AVI final sans chemin
        FichierAVIFinal = Strings.Left(FichierBrutComplet, Len(FichierBrutComplet) - Len(FichierBrutExtension) - 1) & "-" & Temps & ".avi"

        ' RepertoireResultat is concatenated without adding a separator, so the folder setting has
        ' to end with "\" for the .ST file to land inside it.
        FichierINIFinal = My.MySettings.Default.RepertoireResultat & Strings.Left(FichierBrutComplet, Len(FichierBrutComplet) - Len(FichierBrutExtension) - 1) & "-" & Temps & ".ST"
        FichierConfigFinal = My.MySettings.Default.RepertoireResultat & Strings.Left(FichierBrutComplet, Len(FichierBrutComplet) - Len(FichierBrutExtension) - 1) & "-" & Temps & ".ST"

    End Sub

    ''' <summary>
    ''' Examples: "C:/a/b.avi" becomes "C:\a\b.avi" and yields "b.avi", while "C:\a\" yields "".
    ''' </summary>
    Public Function ExtractFileName(ByVal sFullPath As String) As String

        ' "\" and "/" both count as separators. Returns "" when there is no separator or the path
        ' ends with one.
        sFullPath = Replace(sFullPath, "/", "\")
        If InStr(sFullPath, "\") = 0 Or Microsoft.VisualBasic.Right(sFullPath, 1) = "\" Then
            ExtractFileName = ""
        Else
            ExtractFileName = Mid(sFullPath, InStrRev(sFullPath, "\") + 1)
        End If

    End Function 'ExtractFileName

    ''' <summary>
    ''' Returns the text after the last dot of the file name, without the dot: "C:\x\clip.v1.avi"
    ''' gives "avi". Since ExtractFileName needs a separator, a bare "clip.avi" gives "".
    ''' </summary>
    Public Function ExtractFileExt(ByVal sFullPath As String) As String
        Dim sFileName As String

        sFileName = ExtractFileName(sFullPath)

        If InStr(sFileName, ".") = 0 Then
            ExtractFileExt = ""
        Else
            ExtractFileExt = Mid(sFileName, InStrRev(sFileName, ".") + 1)
        End If

    End Function 'ExtractFileExt

    ''' <summary>
    ''' Keeps everything up to and including the last "\": "C:\a\b.avi" gives "C:\a\". Unlike
    ''' ExtractFileName, "/" is not treated as a separator here, and text with no "\" gives "".
    ''' </summary>
    Public Function ExtractFilePath(ByVal sFullPath As String) As String

        If Microsoft.VisualBasic.Right(sFullPath, 1) = "\" Then
            ExtractFilePath = sFullPath
        Else
            ExtractFilePath = Left(sFullPath, InStrRev(sFullPath, "\"))
        End If

    End Function 'ExtractFilePath
#End Region

#Region "Modification de la base de registres"
    Function FichierConfig()

        ' PerUserRoamingAndLocal gives the user.config path that holds My.Settings. Under Mono the
        ' settings provider keeps its own file, which it names in UserLocalFullPath.
        Dim Chemin = System.Configuration.ConfigurationManager.OpenExeConfiguration( _
        System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath
        ' Type.GetType returns Nothing when this type cannot be found, so outside that runtime the
        ' path from OpenExeConfiguration is kept.
        Dim Mono As Type = Type.GetType("System.Configuration.CustomizableFileSettingsProvider, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089")
        If Mono IsNot Nothing Then Chemin = Mono.GetProperty("UserLocalFullPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        FichierConfig = Chemin
    End Function

    ''' <summary>
    ''' Looks for the exact trimmed line of the FichierBrut setting element and returns the next
    ''' line with its value tags removed, e.g. "&lt;value&gt;C:\f.avi&lt;/value&gt;" gives
    ''' "C:\f.avi". The value must sit on the line right after the element. XML entities such as
    ''' "&amp;amp;" stay encoded. Returns "" if the element is not found before the first empty
    ''' line.
    ''' </summary>
    Function LectureFichierConfig(ByVal FichierParametres)
        Dim SousChaineRecherchee As String
        Dim Lecture As String

        Dim Canal As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(FichierParametres)
        SousChaineRecherchee = "<setting name=""FichierBrut"" serializeAs=""String"">"
        LectureFichierConfig = ""

        Lecture = Canal.ReadLine
        Do While Len(Lecture) <> 0
            If Trim(Lecture) = SousChaineRecherchee Then
                Lecture = Canal.ReadLine
                LectureFichierConfig = Replace(Replace(Trim(Lecture), "<value>", ""), "</value>", "")
                Exit Do
            End If
            Lecture = Canal.ReadLine
        Loop
        Canal.Close()

        Return LectureFichierConfig
    End Function

    ''' <summary>
    ''' Extracts the FichierBrut value from the given settings file in the same way as
    ''' LectureFichierConfig, then copies that whole file over the current user configuration. The
    ''' value is read before the copy, so it describes the source file.
    ''' </summary>
    Function CopieFichierConfig(ByVal FichierParametres)
        Dim SousChaineRecherchee As String
        Dim Lecture As String

        Dim Canal As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(FichierParametres)
        SousChaineRecherchee = "<setting name=""FichierBrut"" serializeAs=""String"">"
        CopieFichierConfig = ""

        Lecture = Canal.ReadLine
        Do While Len(Lecture) <> 0
            If Trim(Lecture) = SousChaineRecherchee Then
                Lecture = Canal.ReadLine
                CopieFichierConfig = Replace(Replace(Trim(Lecture), "<value>", ""), "</value>", "")
                Exit Do
            End If
            Lecture = Canal.ReadLine
        Loop
        Canal.Close()

        My.Computer.FileSystem.CopyFile(FichierParametres, FichierConfig(), True)

        Return CopieFichierConfig
    End Function

    ''' <summary>
    ''' SousChaine is a full key name starting with a root such as "HKEY_CURRENT_USER\...". When the
    ''' value reads back as Nothing or empty, the text after the first "\" is created as a subkey
    ''' under CurrentUser, e.g. "HKEY_CURRENT_USER\Software\A" creates "Software\A". Returns the
    ''' value as read back after writing it.
    ''' </summary>
    Function ModifieRegistre(ByVal SousChaine, ByVal ValeurALire, ByVal ValeurAEcrire)
        Dim ValeurLue As String
        ValeurLue = My.Computer.Registry.GetValue(SousChaine, ValeurALire, Nothing)

        'Crée une sous-chaine si elle n'existe pas
        If ValeurLue = "" Then
            ' The created key is always under CurrentUser, whatever root SousChaine names.
            My.Computer.Registry.CurrentUser.CreateSubKey(Mid(SousChaine, InStr(SousChaine, "\") + 1)).Close()
        End If

        'Inscrit une nouvelle valeur et la renvoie en retour
        My.Computer.Registry.SetValue(SousChaine, ValeurALire, ValeurAEcrire)
        Return My.Computer.Registry.GetValue(SousChaine, ValeurALire, Nothing)
    End Function

#End Region

#Region "Conversion du temps en heures-minutes-secondes"
    ''' <summary>
    ''' Peels off whole days, then hours, then minutes, and keeps the remainder as seconds. Each
    ''' unit is plural above 1. For example 3725 gives " 1 heure 2 minutes 5 secondes", with a
    ''' leading space because the day part is empty. Fractions stay in the seconds part, e.g. 90.5
    ''' gives a text ending in "30.5 secondes" or "30,5 secondes", depending on the current culture.
    ''' </summary>
    Public Function ConvertirSecondes(ByVal Valeur As Double) As String
        Dim Heures As Double
        Dim HeuresTexte As String
        Dim JTexte As String
        Dim J As Double

        Dim Minutes As Double
        Dim MinutesTexte As String

        Dim SecondesTexte As String
        Dim Secondes As Double

        Dim TexteFinal As String

        HeuresTexte = ""
        JTexte = ""
        MinutesTexte = ""
        SecondesTexte = ""

        'En jours
        If Valeur >= 86400 Then
            ' Int keeps the whole days only, and the subtraction below removes them before hours
            ' are counted.
            J = Int(Valeur / 86400)
            JTexte = Format(J, "") & IIf(J > 1, " jours", " jour")
        Else
            J = 0
        End If
        Valeur = Valeur - J * 86400

        'En heures
        If Valeur >= 3600 Then
            Heures = Int(Valeur / 3600)
            HeuresTexte = Format(Heures, "") & IIf(Heures > 1, " heures", " heure")
        Else
            Heures = 0
        End If
        Valeur = Valeur - Heures * 3600

        'En minutes
        If Valeur >= 60 Then
            Minutes = Int(Valeur / 60)
            MinutesTexte = Format(Minutes, "") & IIf(Minutes > 1, " minutes", " minute")
        Else
            Minutes = 0
        End If
        Valeur = Valeur - Minutes * 60

        'En secondes
        If Valeur > 0 Then
            ' Only a positive remainder is shown, so zero or negative input leaves every part
            ' empty.
            Secondes = Valeur
            SecondesTexte = Format(Secondes, "") & IIf(Secondes > 1, " secondes", " seconde")
        Else
            Secondes = 0
        End If
        ' Empty parts still leave their separating spaces in the returned text. Trim is used only
        ' for the emptiness test.
        TexteFinal = JTexte & " " & HeuresTexte & " " & MinutesTexte & " " & SecondesTexte
        If Len(Trim(TexteFinal)) = 0 Then
            ConvertirSecondes = "Instantané"
        Else
            ConvertirSecondes = TexteFinal

        End If
    End Function
#End Region

#Region "Analyse de l'entrelacement"
    ''' <summary>
    ''' Asks for confirmation, then starts VirtualDub on DetecteEntrelacement.jobs unless the
    ''' previous detection process is still running. It does not wait for the result, and launch
    ''' errors are swallowed.
    ''' </summary>
    Public Sub AnalyseEntrelacement()

        If MsgBox("Voulez-vous détecter automatiquement la méthode d'entrelacement du fichier ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmation") = MsgBoxResult.No Then Exit Sub 'vbNo
        Dim FenetreOuverte As Boolean = False

        Try
            If Not ApplicationProcessEntrelacement Is Nothing Then
                If ApplicationProcessEntrelacement.Id > 0 And ApplicationProcessEntrelacement.HasExited = False Then FenetreOuverte = True
            End If
            If Not FenetreOuverte Then
                If System.IO.File.Exists(ExeVirtualDub) Then

                    ApplicationProcessEntrelacement = Process.Start(ExeVirtualDub, " /max /x /s """ & PathTravail & "DetecteEntrelacement.jobs""")

                End If

            End If
        Catch
        End Try

    End Sub
#End Region

#Region "Analyse du cadrage"
    ''' <summary>
    ''' Asks for confirmation, runs VirtualDub on DetecteCadrage.jobs and blocks until it exits,
    ''' checking every second. It then loads the four detected margins from Clip.ini into the form
    ''' and turns cropping on. Finally ApercuSauvegarde writes the new margins to the INI and
    ''' refreshes the preview. The margins are read whatever exit code was stored. Errors are not
    ''' caught, so they propagate after the Finally block.
    ''' </summary>
    Public Sub AnalyseCadrage()
        If MsgBox("Voulez-vous rechercher automatiquement les marges de cadrage  ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmation") = MsgBoxResult.No Then Exit Sub 'vbNo

        Dim FenetreOuverte As Boolean = False

        Try

            If Not FenetreOuverte Then
                If System.IO.File.Exists(ExeVirtualDub) Then
                    ApplicationProcessCadrage = Process.Start(ExeVirtualDub, " /max /x /s """ & PathTravail & "DetecteCadrage.jobs""")
                End If
            End If

            'Attend la fin de l'analyse
            Do
            Loop Until ApplicationProcessCadrage.WaitForExit(1000)

            ' Read before Close in the Finally block below, which releases the process
            ' information.
            CodeDeSortie = ApplicationProcessCadrage.ExitCode

        Finally
            If Not ApplicationProcessCadrage Is Nothing Then

                'Ferme le processus
                ApplicationProcessCadrage.Close()

            End If
        End Try

        ' Each key ends with a space so that only that exact key matches in LectureFichier. The
        ' values come back untrimmed, e.g. " 12", and a missing Clip.ini gives "".
        StudioTransfert.TBHaut.Text = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "AutoHautClip ")
        StudioTransfert.TBBas.Text = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "AutoBasClip ")
        StudioTransfert.TBGauche.Text = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "AutoGaucheClip ")
        StudioTransfert.TBDroite.Text = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "AutoDroiteClip ")

        ' The four margin boxes and the crop choice are enabled, and cropping is set to "1-Oui",
        ' so the margins just read are applied.
        StudioTransfert.TBHaut.Enabled = True
        StudioTransfert.TBBas.Enabled = True
        StudioTransfert.TBGauche.Enabled = True
        StudioTransfert.TBDroite.Enabled = True
        StudioTransfert.CBRecadre.Enabled = True
        StudioTransfert.CBRecadre.Text = "1-Oui"

        ApercuSauvegarde("Recadre l'image")

    End Sub

#End Region

#Region "Contrôle de la bibliothèque AviSynthMT"
    ''' <summary>
    ''' Uses file size as the test: a library file under 1,000,000 bytes triggers the advice to
    ''' install the multithreaded build. GetFileInfo does not check that the file exists, but
    ''' reading Length on a missing file raises an error.
    ''' </summary>
    Public Sub ControleAviSynthMT(ByVal AVSSystem As String)
        Dim Info As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(AVSSystem)
        If Info.Length < 1000000 Then MsgBox("StudioTransfert a détecté que vous n'utilisez pas la bibliothèque MultiThread d'AviSynth." & vbCr & _
               "Utiliser cette bibliothèque peut considérablement augmenter" & vbCr & _
               "les performances du logiciel si vous avez un processeur multicoeurs." & vbCr & _
                "Pour activer cette fonctionnalité, il suffit de quitter StudioTransfert" & vbCr & _
               "et d'exécuter le programme STMT.exe dans le répertoire " & Application.StartupPath & "\Outils\AviSynth.", MsgBoxStyle.Information, "Information StudioTransfert")
    End Sub
#End Region

#Region "Dimension des fenêtres"
    ''' <summary>
    ''' Fills the working area and maximizes the window (command 3) only when the active tab text is
    ''' "5" and the large-image box is checked. Otherwise the window takes the left half of the
    ''' screen and is shown with command 5. Width / 2 is a Double rounded to Integer in banker's
    ''' style, so 1365 gives 682. Errors are swallowed.
    ''' </summary>
    Sub DimensionFenetre(ByVal Processus As Process)
        Try

            If StudioTransfert.OngletActif.Text = "5" And StudioTransfert.GrandeImage_CheckBox.Checked Then
                MoveWindow(Processus.MainWindowHandle, 0, 0, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height, True)
                ShowWindow(Processus.MainWindowHandle, 3)
            Else
                MoveWindow(Processus.MainWindowHandle, 0, 0, Screen.PrimaryScreen.WorkingArea.Width / 2, Screen.PrimaryScreen.WorkingArea.Height, True)
                ShowWindow(Processus.MainWindowHandle, 5)
            End If
        Catch
        End Try
    End Sub

    Sub RestaureProportions()

    End Sub
#End Region

End Module
