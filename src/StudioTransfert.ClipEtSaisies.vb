' Refreshes the clip parameter display on each timer tick from ini files under the user's
' application data folder, and checks what the user types into the crop, range, ratio and memory
' boxes. Timer_Tick reads Clip.ini, Entrelacement.ini and StudioTransfert.ini, fills one set of
' text boxes, then copies them into a second set. The Leave handlers reread the same Clip.ini
' values, so limits always follow the current clip. Closing the window with the cross kills the
' preview process and then exits the whole application.
Imports System.IO

Partial Public Class StudioTransfert
    Inherits System.Windows.Forms.Form

    ' Fonction d'affichage des paramètres clip
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Orientation de la fenêtre VD en fonction des valeurs clip.ini
        DimensionFenetre(ApplicationProcessApercu)
        '-----------------------------------------
        'Gestion des entrelacements
        If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Entrelacement.ini") Then
            ' The choice between the analysis button and the result box rests only on whether
            ' Entrelacement.ini exists, and it is made again on every tick.
            BTEntrelacement.Hide()
            TBParamEntrelace.Show()
        Else
            BTEntrelacement.Show()
            TBParamEntrelace.Hide()
        End If
        '-----------------------------------------
        Dim Duree As Single
        Dim dNombreImages As Decimal
        Dim Taille As Single
        Dim dVCapteur As Decimal
        Dim dVCapture As Decimal
        ' A failed read or conversion jumps past the remaining reads and is swallowed silently.
        ' Boxes filled before the failure keep their new text and later ones keep their old text,
        ' while unset decimals stay at 0.
        Try
            dVCapteur = CDec(Val(LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "VCapteurClip ")))
            dVCapture = CDec(Val(LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "VCaptureClip ")))
            TBParamVitesseCapteur.Text = Format(dVCapteur, "##,##0.00") & " images/s"
            TBParamVitesseCapture.Text = Format(dVCapture, "##,##0.00") & " images/s"
            dNombreImages = CDec(Val(LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "NbImages ")))
            HauteurClip = CInt(Val(LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "HauteurClip ")))
            Proportions = CInt(Val(LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\StudioTransfert.ini", "Restaure ")))
            Dim Mem As Object = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "MemoireMaxi ")
            ' The memory limit is clamped to 256–2560 Mo. A value of 4000 shows "/ 2560 Mo", and a
            ' missing value reads as 0 through Val and shows "/ 256 Mo".
            LabelMemVD.Text = "/ " & Math.Max(256, Math.Min(Val(Mem), 2560)) & " Mo"
            TBParamHauteurClip.Text = Str(HauteurClip) & " pixels"
            TBParamLargeurClip.Text = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "LargeurClip ") & " pixels"
            TBParamEntrelace.Text = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Entrelacement.ini", "Resultat ")
            '--------------------------------------------------------------------------
        Catch

        End Try

        Taille = 0
        Duree = 0
        ' Only an existing file whose extension is not "ST" gets a size and a duration. Otherwise
        ' the counters are zeroed and the boxes blanked, so the previous clip's values do not
        ' linger.
        If IO.File.Exists(TBFichBrut.Text) And ExtractFileExt(TBFichBrut.Text) <> "ST" Then
            Taille = New IO.FileInfo(TBFichBrut.Text).Length
            If dVCapteur <> 0 Then
                ' The duration is the frame count divided by the sensor speed, rounded to whole
                ' seconds. For example, 1500 frames at 18 images/s gives 83.33, which becomes 83
                ' s. The check on the speed avoids a division by zero.
                Duree = CSng(Math.Round(dNombreImages / dVCapteur))
            End If
        Else
            dNombreImages = 0
            dVCapteur = 0
            dVCapture = 0
            TBParamTailleClip.Text = ""
            TBParamHauteurClip.Text = ""
            TBParamLargeurClip.Text = ""
            TBParamVitesseCapteur.Text = ""
            TBParamVitesseCapture.Text = ""
            TBParamImagesClip.Text = " "
            TBParamEntrelace.Text = ""
        End If
        TBParamDureeClip.Text = ConvertirSecondes(Duree)
        TBParamNomClip.Text = ExtractFileName(TBFichBrut.Text)
        ' The size is shown in megabytes of 1024×1024 bytes, so 52,428,800 bytes shows as "50.00
        ' Mo". A zero size leaves the box empty.
        TBParamTailleClip.Text = IIf(Taille = 0, "", Format((Taille / 1024) / 1024, "##,##0.00") & " Mo")
        TBParamImagesClip.Text = IIf(dNombreImages = 0, "", dNombreImages)
        ' The second set of boxes mirrors the first, so it must be copied after every first-set
        ' value above has been settled.
        TBParamVitesseCapteur2.Text = TBParamVitesseCapteur.Text
        TBParamVitesseCapture2.Text = TBParamVitesseCapture.Text
        TBParamNomClip2.Text = TBParamNomClip.Text
        TBParamTailleClip2.Text = TBParamTailleClip.Text
        TBParamDureeClip2.Text = TBParamDureeClip.Text
        TBParamHauteurClip2.Text = TBParamHauteurClip.Text
        TBParamLargeurClip2.Text = TBParamLargeurClip.Text
        TBParamImagesClip2.Text = TBParamImagesClip.Text
        ' An empty interlacing result is shown as "Indéterminé" in the mirror box only.
        TBParamEntrelace2.Text = IIf(String.IsNullOrEmpty(TBParamEntrelace.Text), "Indéterminé", TBParamEntrelace.Text)
    End Sub

    Private Sub BTEntrelacement_Click(sender As Object, e As EventArgs) Handles BTEntrelacement.Click
        AnalyseEntrelacement()
    End Sub

    Private Sub BTRecadreAuto_Click(sender As Object, e As EventArgs) Handles BTRecadreAuto.Click
        AnalyseCadrage()
    End Sub

    Private Sub Fermeture(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Sortie de l'application si la croix de la fenêtre est cliqué
        If e.CloseReason = CloseReason.UserClosing Then
            ' Cancelling keeps this form from closing on its own. Application.Exit below then
            ' closes the forms, which raises this event again with ApplicationExitCall.
            e.Cancel = True
            ' Kill is attempted only when a preview process object exists, has a positive Id and
            ' is still running.
            If ApplicationProcessApercu IsNot Nothing AndAlso ApplicationProcessApercu.Id > 0 AndAlso (Not ApplicationProcessApercu.HasExited) Then
                ApplicationProcessApercu.Kill()
            End If
        End If
        ' Application.Exit raises FormClosing again (ApplicationExitCall): under Mono, calling it
        ' once more from there never ends.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()

    End Sub

    Private Sub CBType_MouseEnter(sender As Object, e As EventArgs) Handles CBType.MouseEnter
        'prolonger le temps d'affichage pour les tooltips
        ToolTip1.AutoPopDelay = 10000
    End Sub

    ' Chiffres seulement
    Private Sub TB_ChiffresKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBCinemascope.KeyPress, TBHaut.KeyPress, TBGauche.KeyPress, TBDroite.KeyPress, TBBas.KeyPress, TBDebut.KeyPress, TBFin.KeyPress, TBDecalageAudio.KeyPress
        ' Only digits and control keys such as Backspace get through, and the decimal comma of the
        ' CinemaScope ratio. Every other key is swallowed.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Or (sender Is TBCinemascope And e.KeyChar = ","c)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TBCinemascope_Leave(sender As Object, e As EventArgs) Handles TBCinemascope.Leave
        ' The comma is swapped for a dot because Val reads only a dot as the decimal separator.
        ' "2,39" gives 2.39 and passes, while "1,85" gives 1.85, so the default 2,39 is restored
        ' and focus is returned.
        If Val(Replace(TBCinemascope.Text, ",", ".")) < 2 Or Val(Replace(TBCinemascope.Text, ",", ".")) > 3 Then
            MsgBox("Le rapport doit être compris entre 2 et 3 !", MsgBoxStyle.Exclamation, "Erreur de saisie")
            TBCinemascope.Text = "2,39"
            TBCinemascope.Focus()
        End If
    End Sub

    Private Sub TBDebutFin_Leave(sender As Object, e As EventArgs) Handles TBFin.Leave, TBDebut.Leave
        ' The checks run in sequence, and each reset to "0" changes what the following checks see.
        ' With 1000 frames and a start of 1200, the start becomes 0 before the end is examined.
        Dim nombreImages As Decimal = CDec(Val(LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "NbImages ")))
        If Val(TBDebut.Text) >= nombreImages Then
            MsgBox("L'image de début doit être inférieure au nombre d'images du clip !" & vbCr & "Le nombre d'images du clip est de " & Str(nombreImages) & ".", MsgBoxStyle.Exclamation, "Erreur de saisie")
            TBDebut.Text = "0"
            TBDebut.Focus()
        End If
        ' An end equal to the frame count is accepted, but a start equal to it is rejected by the
        ' check above.
        If Val(TBFin.Text) > nombreImages Then
            MsgBox("L'image de fin doit être inférieure au nombre d'images du clip !" & vbCr & "Le nombre d'images du clip est de " & Str(nombreImages) & ".", MsgBoxStyle.Exclamation, "Erreur de saisie")
            TBFin.Text = "0"
            TBFin.Focus()
        End If
        ' Contrôle fin>début ou fin=0
        If (Val(TBDebut.Text) > Val(TBFin.Text) And Val(TBFin.Text) <> 0) Then
            MsgBox("L'image de fin doit être supérieure à l'image de début !" & vbCr & "Le nombre d'images du clip est de " & Str(nombreImages) & ".", MsgBoxStyle.Exclamation, "Erreur de saisie")
            TBDebut.Text = "0"
            TBFin.Text = "0"
            TBDebut.Focus()
        End If
        If (Val(TBFin.Text) - Val(TBDebut.Text) > nombreImages) Then
            MsgBox("La plage de traitement doit être inférieure ou égale au nombre d'images !" & vbCr & "Le nombre d'images du clip est de " & Str(nombreImages) & ".", MsgBoxStyle.Exclamation, "Erreur de saisie")
            TBDebut.Text = "0"
            TBFin.Text = "0"
            TBDebut.Focus()
        End If
        ' A start with no end is rejected only if TBFin has focus when this check runs.
        If Val(TBDebut.Text) > 0 And Val(TBFin.Text) = 0 And TBFin.Focused Then
            MsgBox("L'image de fin doit être supérieure à l'image de début !" & vbCr & "Le nombre d'images du clip est de " & Str(nombreImages) & ".", MsgBoxStyle.Exclamation, "Erreur de saisie")
            TBDebut.Text = "0"
            TBFin.Text = "0"
            TBDebut.Focus()
        End If
    End Sub

    Private Sub TBMemMax_Enter(sender As Object, e As EventArgs) Handles TBMemMax.Enter
        Dim Mem As Object = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "MemoireMaxi ")
        Dim MemMax As Double = Math.Max(256, Math.Min(Val(Mem), 2560))
        ToolTip1.SetToolTip(TBMemMax, "Mémoire à allouer aux traitements (de 256 Mo à " & Str(MemMax) & " Mo)")
        ' Clearing AcceptButton while the box is being edited stops Enter from triggering the
        ' form's default button. It is restored only when a valid value is left.
        AcceptButton = Nothing
    End Sub

    ''' <summary>
    ''' This handler is wired to LostFocus despite its name. An out-of-range entry is replaced by
    ''' the maximum, so 100 with a limit of 2560 becomes 2560, and focus goes back to the box with
    ''' AcceptButton still cleared.
    ''' </summary>
    Private Sub TBMemMax_Leave(sender As Object, e As EventArgs) Handles TBMemMax.LostFocus
        Dim Mem As Object = LectureFichier(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\StudioTransfert\Clip.ini", "MemoireMaxi ")
        Dim MemMax As Double = Math.Max(256, Math.Min(Val(Mem), 2560))
        ToolTip1.SetToolTip(TBMemMax, "Mémoire à allouer aux traitements (de 256 Mo à " & Str(MemMax) & " Mo)")
        If Val(TBMemMax.Text) > MemMax Or Val(TBMemMax.Text) < 256 Then
            MsgBox("La mémoire allouée doit être comprise entre 256 et " & Str(MemMax) & " Mo !", MsgBoxStyle.Critical + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, "Erreur de saisie")
            TBMemMax.Text = Str(MemMax)
            TBMemMax.Focus()
        Else
            AcceptButton = BTApercuSauv
        End If

    End Sub

    Private Sub TestProportions(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CBRestaure.MouseClick

    End Sub

End Class
