' Partie du remplaçant de VirtualDub : lecture d'un film AVI non compressé (RGB 24 ou 32 bits),
' son en-tête et sa première image.
Imports System.IO

Public Class FilmAVI
    Public ReadOnly Chemin As String
    Public NbImages As Integer
    Public Largeur As Integer
    Public Hauteur As Integer
    Public Cadence As Double
    Private Octets As Integer
    Private DeBasEnHaut As Boolean
    Private VideoLue As Boolean
    Private Image() As Byte

    Public Sub New(ByVal Fichier As String)
        Chemin = Fichier
        Using Lecteur As New BinaryReader(File.OpenRead(Fichier))
            If Texte(Lecteur) <> "RIFF" Then Throw New InvalidDataException("pas un fichier RIFF")
            Lecteur.ReadUInt32()
            If Texte(Lecteur) <> "AVI " Then Throw New InvalidDataException("pas un film AVI")
            LectureBlocs(Lecteur, Lecteur.BaseStream.Length)
        End Using
        If Image Is Nothing Then Throw New InvalidDataException("aucune image non compressée")
    End Sub

    Private Shared Function Texte(ByVal Lecteur As BinaryReader) As String
        Return Text.Encoding.ASCII.GetString(Lecteur.ReadBytes(4))
    End Function

    Private Sub LectureBlocs(ByVal Lecteur As BinaryReader, ByVal Fin As Long)
        Do While Lecteur.BaseStream.Position + 8 <= Fin AndAlso Image Is Nothing
            Dim Id As String = Texte(Lecteur)
            Dim Taille As Long = Lecteur.ReadUInt32()
            Dim Suivant As Long = Lecteur.BaseStream.Position + Taille + (Taille And 1)
            Dim Bloc() As Byte = If(Id = "LIST", Nothing, Lecteur.ReadBytes(CInt(Math.Min(Taille, Fin - Lecteur.BaseStream.Position))))
            Select Case Id
                Case "LIST"
                    Lecteur.ReadBytes(4)
                    LectureBlocs(Lecteur, Lecteur.BaseStream.Position + Taille - 4)
                Case "avih"
                    NbImages = BitConverter.ToInt32(Bloc, 16)
                    Largeur = BitConverter.ToInt32(Bloc, 32)
                    Hauteur = BitConverter.ToInt32(Bloc, 36)
                Case "strh"
                    ' Le premier flux vidéo donne la cadence : dwRate / dwScale.
                    If Not VideoLue And Text.Encoding.ASCII.GetString(Bloc, 0, 4) = "vids" Then
                        Cadence = BitConverter.ToUInt32(Bloc, 24) / BitConverter.ToUInt32(Bloc, 20)
                    End If
                Case "strf"
                    If Not VideoLue And Cadence > 0 Then
                        VideoLue = True
                        DeBasEnHaut = BitConverter.ToInt32(Bloc, 8) > 0
                        Octets = BitConverter.ToInt16(Bloc, 14) \ 8
                        ' Any compressed video stream is refused here, whereas VirtualDub opens
                        ' compressed AVI files through the codecs installed on the machine.
                        If BitConverter.ToInt32(Bloc, 16) <> 0 Or (Octets <> 3 And Octets <> 4) Then Throw New InvalidDataException("film compressé")
                    End If
                Case "00db", "00dc"
                    ' Only the first frame chunk is kept, because the loop stops once Image is
                    ' set, unlike VirtualDub, which reads every frame of the film.
                    If Bloc.Length > 0 Then Image = Bloc
            End Select
            Lecteur.BaseStream.Position = Math.Min(Suivant, Fin)
        Loop
    End Sub

    ' Luminance du point (X, Y) de la première image, Y compté depuis le haut.
    Public Function Luminance(ByVal X As Integer, ByVal Y As Integer) As Double
        Dim Pas As Integer = (Largeur * Octets + 3) And Not 3
        Dim P As Integer = If(DeBasEnHaut, Hauteur - 1 - Y, Y) * Pas + X * Octets
        Return 0.114 * Image(P) + 0.587 * Image(P + 1) + 0.299 * Image(P + 2)
    End Function

    ' Une image entrelacée a ses lignes voisines (deux trames) plus éloignées que les lignes de même trame.
    Public Function Entrelace() As Boolean
        Dim Voisines, MemeTrame As Double
        For Y = 0 To Hauteur - 3
            For X = 0 To Largeur - 1
                Voisines += Math.Abs(Luminance(X, Y) - Luminance(X, Y + 1))
                MemeTrame += Math.Abs(Luminance(X, Y) - Luminance(X, Y + 2))
            Next
        Next
        Return Voisines > 1.5 * MemeTrame + Largeur * (Hauteur - 2)
    End Function

    ' Lignes et colonnes noires (luminance moyenne sous 24) aux bords : haut, bas, gauche, droite.
    Public Function MargesNoires() As Integer()
        Dim Ligne = Function(Y As Integer) Enumerable.Range(0, Largeur).Average(Function(X) Luminance(X, Y)) < 24
        Dim Colonne = Function(X As Integer) Enumerable.Range(0, Hauteur).Average(Function(Y) Luminance(X, Y)) < 24
        Dim Haut As Integer = 0
        Do While Haut < Hauteur AndAlso Ligne(Haut) : Haut += 1 : Loop
        If Haut = Hauteur Then Return New Integer() {0, 0, 0, 0}
        Dim Bas As Integer = 0
        Do While Ligne(Hauteur - 1 - Bas) : Bas += 1 : Loop
        Dim Gauche As Integer = 0
        Do While Colonne(Gauche) : Gauche += 1 : Loop
        Dim Droite As Integer = 0
        Do While Colonne(Largeur - 1 - Droite) : Droite += 1 : Loop
        Return New Integer() {Haut, Bas, Gauche, Droite}
    End Function
End Class
