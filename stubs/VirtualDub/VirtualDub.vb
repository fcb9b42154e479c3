' Remplaçant de VirtualDub avec AviSynth, qui manquent sous Mono : ce n'est pas VirtualDub.
' Il reçoit les lignes de commande de VD_link et fait, sur le film brut non compressé,
' le travail que les scripts de StudioTransfert demandent :
'   "<programme>\Scripts\Apercu.avs"            aperçu : Clip.ini, réécrit à chaque changement de StudioTransfert.ini
'   /max /x /s "<travail>\DetecteEntrelacement.jobs"  Entrelacement.ini
'   /max /x /s "<travail>\DetecteCadrage.jobs"        marges noires dans Clip.ini
'   /max /x /s "<travail>\Traitement.jobs"            film final et DureePasses.txt
Imports System.IO

Module VirtualDub

    ReadOnly PathTravail As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "StudioTransfert")

    Function Main(ByVal Arguments() As String) As Integer
        Dim Travail As String = "Apercu"
        Dim I As Integer = Array.IndexOf(Arguments, "/s")
        If I >= 0 AndAlso I + 1 < Arguments.Length Then
            Travail = Path.GetFileNameWithoutExtension(Arguments(I + 1).Replace("\", "/"))
        End If
        Dim Parametres = LectureINI(Path.Combine(PathTravail, "StudioTransfert.ini"))
        Dim Film As FilmAVI
        Try
            Film = New FilmAVI(Parametre(Parametres, "FichierBrut"))
        Catch ex As Exception
            Console.Error.WriteLine("Film brut illisible : " & ex.Message)
            Return 1
        End Try

        Select Case Travail
            Case "Apercu"
                Apercu(Film)
            Case "DetecteEntrelacement"
                EcritureINI("Entrelacement.ini", New List(Of String) From {"Global Resultat = " & IIf(Film.Entrelace(), "Entrelacé", "Progressif")})
            Case "DetecteCadrage"
                Dim Lignes = LignesINI("Clip.ini").FindAll(Function(L) Not L.StartsWith("Global Auto"))
                Dim Marges() As Integer = Film.MargesNoires()
                Lignes.Add("Global AutoHautClip = " & Marges(0))
                Lignes.Add("Global AutoBasClip = " & Marges(1))
                Lignes.Add("Global AutoGaucheClip = " & Marges(2))
                Lignes.Add("Global AutoDroiteClip = " & Marges(3))
                EcritureINI("Clip.ini", Lignes)
            Case "Traitement"
                Return Traitement(Film, Parametres)
            Case Else
                Console.Error.WriteLine("Travail inconnu : " & Travail)
                Return 2
        End Select
        Return 0
    End Function

    ' Aperçu : Clip.ini décrit le film, puis est réécrit à chaque nouvelle version de StudioTransfert.ini, jusqu'à ce qu'on arrête le processus.
    Sub Apercu(ByVal Film As FilmAVI)
        Dim FichierST As String = Path.Combine(PathTravail, "StudioTransfert.ini")
        Dim Version As Date = Date.MinValue
        Do
            If File.Exists(FichierST) AndAlso File.GetLastWriteTimeUtc(FichierST) <> Version Then
                ' StudioTransfert.ini peut être réécrit ou effacé pendant la lecture : on reprend au tour suivant.
                Try
                    Version = File.GetLastWriteTimeUtc(FichierST)
                    Film = EcritureClip(Film, LectureINI(FichierST))
                Catch ex As IOException
                    Version = Date.MinValue
                End Try
            End If
            Threading.Thread.Sleep(300)
        Loop
    End Sub

    ' Clip.ini pour le film que StudioTransfert.ini nomme (ou le précédent, s'il est illisible) ; les marges automatiques restent.
    Function EcritureClip(ByVal Film As FilmAVI, ByVal Parametres As Dictionary(Of String, String)) As FilmAVI
        Try
            Film = New FilmAVI(Parametre(Parametres, "FichierBrut"))
        Catch
        End Try
        Dim Lignes = LignesINI("Clip.ini").FindAll(Function(L) L.StartsWith("Global Auto"))
        ' Un film argentique a été tourné à Vfilm images/s ; une vidéo, à la cadence de sa capture.
        Dim VCapteur As Double = Film.Cadence
        If Parametre(Parametres, "ArgentiqueVideo") <> "4" And Val(Parametre(Parametres, "Vfilm")) > 0 Then VCapteur = Val(Parametre(Parametres, "Vfilm"))
        Lignes.InsertRange(0, New String() {
            "Global VCapteurClip = " & Str(VCapteur).Trim,
            "Global VCaptureClip = " & Str(Film.Cadence).Trim,
            "Global NbImages = " & Film.NbImages,
            "Global HauteurClip = " & Film.Hauteur,
            "Global LargeurClip = " & Film.Largeur,
            "Global MemoireMaxi = " & MemoireMaxi()})
        EcritureINI("Clip.ini", Lignes)
        Return Film
    End Function

    ' Traitement : passe 1, lecture du film entier ; passe 2, écriture du film final dans le répertoire des résultats.
    Function Traitement(ByVal Film As FilmAVI, ByVal Parametres As Dictionary(Of String, String)) As Integer
        Dim Debut As Date = Now
        Dim Contenu() As Byte
        Try
            Contenu = File.ReadAllBytes(Film.Chemin)
        Catch ex As Exception
            Console.Error.WriteLine("Film brut illisible : " & ex.Message)
            Return 1
        End Try
        Dim Passe2 As Date = Now
        Dim Final As String = Path.Combine(Parametre(Parametres, "RepertoireResultat").Replace("\", "/"), Parametre(Parametres, "FichierFinal"))
        File.WriteAllBytes(Final, Contenu)
        EcritureINI("DureePasses.txt", New List(Of String) From {
            "Global DureeTraitement = " & CLng((Now - Debut).TotalSeconds),
            "Global DureePasse2 = " & IIf(Parametre(Parametres, "Passe") = "1", 0, CLng((Now - Passe2).TotalSeconds))})
        Return 0
    End Function

    ' Mémoire que les traitements peuvent prendre : la moitié de la mémoire de la machine, en Mo.
    Function MemoireMaxi() As Long
        For Each Ligne In File.ReadAllLines("/proc/meminfo")
            If Ligne.StartsWith("MemTotal:") Then Return CLng(Val(Ligne.Substring(9))) \ 1024 \ 2
        Next
        Return 0
    End Function

    ' Lignes "Global nom = valeur" ; les valeurs entre guillemets sont rendues sans eux.
    Function LectureINI(ByVal Fichier As String) As Dictionary(Of String, String)
        Dim Parametres As New Dictionary(Of String, String)
        If Not File.Exists(Fichier) Then Return Parametres
        For Each Ligne In File.ReadAllLines(Fichier)
            Dim Egal As Integer = Ligne.IndexOf("=")
            If Ligne.StartsWith("Global ") And Egal > 0 Then Parametres(Ligne.Substring(7, Egal - 7).Trim) = Ligne.Substring(Egal + 1).Trim.Trim(""""c)
        Next
        Return Parametres
    End Function

    Function Parametre(ByVal Parametres As Dictionary(Of String, String), ByVal Nom As String) As String
        Return If(Parametres.ContainsKey(Nom), Parametres(Nom), "")
    End Function

    Function LignesINI(ByVal Nom As String) As List(Of String)
        Dim Fichier As String = Path.Combine(PathTravail, Nom)
        If Not File.Exists(Fichier) Then Return New List(Of String)
        Return New List(Of String)(File.ReadAllLines(Fichier)).FindAll(Function(L) L <> "")
    End Function

    ' Sans ligne vide : StudioTransfert cesse de lire à la première.
    Sub EcritureINI(ByVal Nom As String, ByVal Lignes As List(Of String))
        File.WriteAllLines(Path.Combine(PathTravail, Nom), Lignes)
    End Sub

End Module
