Imports System.IO
Imports SOLRIVEL

' Les réglages des onglets 3 et 5, et l'affichage de l'aperçu.
Public Class Onglets

    <Fact>
    Public Sub LaGeometrieReecritStudioTransfertIniEtLeRapportCinemaScopeResteEntre2Et3()
        Dim F = Formulaire()
        F.OngletsST.SelectedTab = F.TabPage3
        F.CBRedresse.SelectedItem = "2-Horizontal"
        F.CBFormatImage.SelectedItem = "3-1280x720 (HD 720p)"
        F.CBRestaure.SelectedItem = "4-NTSC 4:3"
        ' Here each item's prefix is written unchanged as its ini code.
        IniContient("Redresse = 2", "FormatImage = 3", "Restaure = 4")
        Dim Coche = F.CBCinemascope.Checked
        Cliquer(F.CBCinemascope)
        Assert.Equal(Not Coche, F.TBCinemascope.Enabled)
        ' The checkbox may start either way. The first click shows the text box follows it, and a
        ' second click when it started checked leaves it checked, so the text box ends enabled.
        If Coche Then Cliquer(F.CBCinemascope)
        F.TBCinemascope.Text = "3"
        ' A ratio of 3 passes without a message, so the upper bound is inclusive.
        Assert.Equal(0, Repondre(DialogResult.OK, Sub() Declencher(F.TBCinemascope, "OnLeave", EventArgs.Empty)).Count)
        F.TBCinemascope.Text = "4"
        Assert.Contains("Le rapport doit être compris entre 2 et 3 !", Repondre(DialogResult.OK, Sub() Declencher(F.TBCinemascope, "OnLeave", EventArgs.Empty)).Single())
        ' A refused ratio is replaced by 2,39, written with a decimal comma.
        Assert.Equal("2,39", F.TBCinemascope.Text)
        ' Tapé touche après touche dans la case vidée, virgule comprise : le rapport n'est contrôlé qu'en quittant la case.
        F.TBCinemascope.Text = ""
        ' Each key goes through OnKeyPress and is appended only if the handler did not mark it
        ' Handled, as a real text box would. The count of message boxes raised is returned.
        Dim Taper = Function(Texte As String) Repondre(DialogResult.OK, Sub()
                                                                            For Each Touche In Texte
                                                                                Dim Appui As New KeyPressEventArgs(Touche)
                                                                                Declencher(F.TBCinemascope, "OnKeyPress", Appui)
                                                                                If Not Appui.Handled Then F.TBCinemascope.AppendText(Touche)
                                                                            Next
                                                                        End Sub).Count
        Assert.Equal(0, Taper(","))
        F.TBCinemascope.Text = ""
        Assert.Equal(0, Taper("2,5"))
        ' The setting already holds 2.5 before any OnLeave, so it follows the text while typing.
        Assert.Equal(2.5D, SOLRIVEL.My.MySettings.Default.RapportCinemascope)
        Assert.Equal(0, Repondre(DialogResult.OK, Sub() Declencher(F.TBCinemascope, "OnLeave", EventArgs.Empty)).Count)
        F.TBCinemascope.Text = "3,5"
        ' A ratio of 3,5 raises exactly one message on leaving.
        Assert.Equal(1, Repondre(DialogResult.OK, Sub() Declencher(F.TBCinemascope, "OnLeave", EventArgs.Empty)).Count)
    End Sub

    <Fact>
    Public Sub UneCaseDeNombreVideeGardeSonReglage()
        Dim F = Formulaire()
        F.OngletsST.SelectedTab = F.TabPage3
        Dim Reglages = SOLRIVEL.My.MySettings.Default, Haut = Reglages.Haut, Memoire = Reglages.MemMax
        ' An emptied box leaves both settings unchanged, while a number typed afterwards reaches
        ' the setting at once.
        F.TBHaut.Text = ""
        F.TBMemMax.Text = ""
        Assert.Equal(Haut & " " & Memoire, Reglages.Haut & " " & Reglages.MemMax)
        F.TBHaut.Text = CStr(Haut + 2)
        Assert.Equal(Haut + 2, Reglages.Haut)
    End Sub

    <Fact>
    Public Sub LOnglet5ControleSesValeurs()
        Dim F = Travaux.AvecLeFilm()
        ' The clip count must read 3 before the frame limits below are checked against it.
        Assert.True(Attendre(Function() F.TBParamImagesClip.Text = "3"))
        F.OngletsST.SelectedTab = F.TabPage5
        F.Grain_TrackBar.Value = 4
        ' Setting Value does not raise Scroll, so OnScroll is raised by hand. It copies 4 into
        ' TBGrain and into the Grain setting.
        Declencher(F.Grain_TrackBar, "OnScroll", EventArgs.Empty)
        Assert.Equal("4", F.TBGrain.Text)
        Assert.Equal(4, SOLRIVEL.My.MySettings.Default.Grain)
        ' Both boxes are set, then leaving TBFin runs the check. All message texts are joined with
        ' "|", giving an empty string when none appears.
        Dim Refus = Function(Debut As String, Fin As String) As String
                        F.TBDebut.Text = Debut
                        F.TBFin.Text = Fin
                        Return String.Join("|", Repondre(DialogResult.OK, Sub() Declencher(F.TBFin, "OnLeave", EventArgs.Empty)))
                    End Function
        ' With 3 images, an end of 3 is accepted, an end of 4 is refused, a start of 3 is refused,
        ' and an end below the start is refused.
        Assert.Equal("", Refus("1", "3"))
        Assert.Contains("L'image de début doit être inférieure au nombre d'images du clip", Refus("3", "0"))
        Assert.Contains("L'image de fin doit être inférieure au nombre d'images du clip", Refus("0", "4"))
        Assert.Contains("L'image de fin doit être supérieure à l'image de début", Refus("2", "1"))
        ' After the refusals, both boxes are back to 0.
        Assert.Equal("0 0", F.TBDebut.Text & " " & F.TBFin.Text)
        ' The box takes focus before its text is set, and focus then moves to the tabs, so the
        ' check runs on leaving the box.
        Dim Memoire = Function(Valeur As String) As String
                          F.TBMemMax.Focus()
                          F.TBMemMax.Text = Valeur
                          Return String.Join("|", Repondre(DialogResult.OK, Sub() F.OngletsST.Focus()))
                      End Function
        Assert.Equal("", Memoire("1000"))
        Assert.Contains("La mémoire allouée doit être comprise entre 256 et  2560 Mo !", Memoire("9999"))
        ' A value above the range is replaced by the upper bound, keeping the leading space also
        ' seen in the message.
        Assert.Equal(" 2560", F.TBMemMax.Text)
        Assert.Contains("La mémoire allouée", Memoire("100"))
        ' In TBDebut, a letter is marked Handled and so dropped, while a digit passes through.
        Dim Lettre As New KeyPressEventArgs("a"c), Chiffre As New KeyPressEventArgs("5"c)
        Declencher(F.TBDebut, "OnKeyPress", Lettre)
        Declencher(F.TBDebut, "OnKeyPress", Chiffre)
        Assert.True(Lettre.Handled And Not Chiffre.Handled)
    End Sub

    <Fact>
    Public Sub LApercuEtLesCasesDAffichageReecriventStudioTransfertIni()
        Dim F = Formulaire()
        ' The file is deleted after the form exists, so only the click on BTApercuSauv can write
        ' it again.
        File.Delete(Path.Combine(Travail, "StudioTransfert.ini"))
        Cliquer(F.BTApercuSauv)
        Assert.True(File.Exists(Path.Combine(Travail, "StudioTransfert.ini")))
        F.OngletsST.SelectedTab = F.TabPage5
        For Each Case_ In {F.AffichageHorizontal_CheckBox, F.Permutation_CheckBox, F.GrandeImage_CheckBox}
            ' The ini key is taken from the checkbox's Checked binding, so each line checked is
            ' the one the binding names.
            Dim Nom = Case_.DataBindings("Checked").BindingMemberInfo.BindingField
            Dim Avant = Ligne("StudioTransfert.ini", Nom)
            Cliquer(Case_)
            ' Each click must flip the key's line to 1 or 0, matching the new state of the box.
            Assert.Equal("Global " & Nom & " = " & If(Case_.Checked, "1", "0"), Ligne("StudioTransfert.ini", Nom))
            Assert.False(Avant = Ligne("StudioTransfert.ini", Nom), Nom & " inchangé")
        Next
    End Sub

    <Fact>
    Public Sub AvecDebugTxtChaqueSauvegardeNommeSonAppelant()
        Dim F = Formulaire()
        Dim Debug = Path.Combine(Application.StartupPath, "Debug.txt")
        File.WriteAllText(Debug, "")
        Try
            ' Repondre records "title : message". While Debug.txt exists, this save must raise
            ' exactly one box whose text contains " : Aperçu".
            Assert.Contains(" : Aperçu", Repondre(DialogResult.OK, Sub() Cliquer(F.BTApercuSauv)).Single())
        Finally
            ' Debug.txt is removed even on failure, so its presence, which this check relies on,
            ' does not last beyond it.
            File.Delete(Debug)
        End Try
    End Sub

End Class
