' Outils des tests : le formulaire tel que My.Application le crée, l'attente, et les réponses aux boîtes modales données par un minuteur.
Imports System.IO
Imports SOLRIVEL

Module Outils

    Public ReadOnly Travail As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "StudioTransfert")
    Public ReadOnly Film As String = Path.Combine(Application.StartupPath, "data", "bobine.avi")

    ' L'instance par défaut, celle que OnCreateMainForm donne à My.Application et que VD_link emploie.
    Function Formulaire() As StudioTransfert
        Dim F As StudioTransfert = SOLRIVEL.My.MyProject.Forms.StudioTransfert
        If Not F.Visible Then
            F.Show()
            F.Activate()
            Assert.True(Attendre(Function() VD_link.Initialized), "le formulaire n'est pas activé")
        End If
        Return F
    End Function

    Sub Pomper(ByVal Millisecondes As Integer)
        Dim Fin As Date = Now.AddMilliseconds(Millisecondes)
        Do While Now < Fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Function Attendre(ByVal Condition As Func(Of Boolean), Optional ByVal Secondes As Integer = 10) As Boolean
        Dim Fin As Date = Now.AddSeconds(Secondes)
        Do Until Condition()
            If Now > Fin Then Return False
            Pomper(50)
        Loop
        Return True
    End Function

    ' Lance Action ; pendant ce temps, chaque fenêtre modale qui s'ouvre (boîte de message ou de choix) passe par Traiter.
    Sub Pendant(ByVal Action As Action, ByVal Traiter As Action(Of Form))
        Dim Minuteur As New Timer With {.Interval = 100}
        AddHandler Minuteur.Tick, Sub()
                                      For Each Boite As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If Boite.Visible And Not TypeOf Boite Is StudioTransfert Then Traiter(Boite)
                                      Next
                                  End Sub
        Minuteur.Start()
        Try
            Action()
        Finally
            Minuteur.Stop()
            Minuteur.Dispose()
        End Try
    End Sub

    ' Chaque boîte de message ouverte pendant Action est lue puis reçoit Reponse (ou son seul bouton).
    ' Rend les textes lus, titre et message.
    Function Repondre(ByVal Reponse As DialogResult, ByVal Action As Action) As List(Of String)
        Dim Messages As New List(Of String)
        Pendant(Action, Sub(Boite)
                            Dim Texte = Boite.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                            If Texte Is Nothing Then Exit Sub
                            Messages.Add(Boite.Text & " : " & CStr(Texte.GetValue(Boite)))
                            Dim Boutons = Boite.Controls.OfType(Of Button).ToList()
                            Dim Bouton = Boutons.FirstOrDefault(Function(B) B.DialogResult = Reponse)
                            If Bouton Is Nothing Then Bouton = Boutons.First()
                            Bouton.PerformClick()
                        End Sub)
        Return Messages
    End Function

    ' La boîte de choix de fichier ouverte pendant Action reçoit Chemin dans « File name » puis Open ;
    ' celle de choix de dossier, OK sur le dossier déjà sélectionné.
    Sub Choisir(ByVal Chemin As String, ByVal Action As Action)
        Pendant(Action, Sub(Boite)
                            If Not Boite.GetType().FullName.EndsWith("DialogForm") Then Exit Sub
                            Dim Nom = Boite.Controls.OfType(Of ComboBox).FirstOrDefault(Function(C) C.GetType() Is GetType(ComboBox) And C.DropDownStyle = ComboBoxStyle.DropDown)
                            If Nom IsNot Nothing Then Nom.Text = Chemin
                            Boite.Controls.OfType(Of Button).First(Function(B) B.Text = "Open" Or B.Text = "OK").PerformClick()
                        End Sub)
    End Sub

    ' L'événement que l'utilisateur déclenche sur le contrôle (OnClick, OnLeave, OnScroll...).
    Sub Declencher(ByVal Controle As Control, ByVal Methode As String, ByVal Arguments As EventArgs)
        Controle.GetType().GetMethod(Methode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Controle, {Arguments})
    End Sub

    Sub Cliquer(ByVal Controle As Control)
        Declencher(Controle, "OnClick", EventArgs.Empty)
    End Sub

    Function Ligne(ByVal Fichier As String, ByVal Nom As String) As String
        Return File.ReadAllLines(Path.Combine(Travail, Fichier)).FirstOrDefault(Function(L) L.StartsWith("Global " & Nom & " ="))
    End Function

    ' Chaque "Nom = valeur" est une ligne "Global Nom = valeur" de StudioTransfert.ini.
    Sub IniContient(ByVal ParamArray Attendus() As String)
        For Each Attendu In Attendus
            Assert.Equal("Global " & Attendu, Ligne("StudioTransfert.ini", Attendu.Split(" "c)(0)))
        Next
    End Sub

    ' Après le dernier test : l'aperçu lancé par le programme ne doit pas survivre au lanceur.
    Sub Fin()
        Dim Apercu As Process = VD_link.ApplicationProcessApercu
        If Apercu IsNot Nothing AndAlso Not Apercu.HasExited Then Apercu.Kill()
    End Sub

End Module

' Marque une méthode de test pour le lanceur.
<AttributeUsage(AttributeTargets.Method)>
Public Class FactAttribute
    Inherits Attribute
End Class

Public Module Assert
    Sub [True](ByVal Condition As Boolean, Optional ByVal Message As String = "faux")
        If Not Condition Then Throw New Exception(Message)
    End Sub
    Sub [False](ByVal Condition As Boolean, Optional ByVal Message As String = "vrai")
        [True](Not Condition, Message)
    End Sub
    Sub Equal(ByVal Attendu As Object, ByVal Obtenu As Object)
        [True](Object.Equals(Attendu, Obtenu), "attendu <" & CStr(Attendu) & ">, obtenu <" & CStr(Obtenu) & ">")
    End Sub
    Sub Contains(ByVal Attendu As String, ByVal Texte As String)
        [True](Texte IsNot Nothing AndAlso Texte.Contains(Attendu), "<" & Attendu & "> absent de <" & Texte & ">")
    End Sub
End Module
