' Lanceur des tests : Windows Forms les veut l'un après l'autre, sur un seul fil.
' Chaque méthode <Fact> des classes de ce projet est lancée ; la dernière ligne donne le compte.
Imports System.Reflection

Module Programme

    <STAThread()>
    Sub Main(ByVal Arguments() As String)
        Dim Reussis, Echoues As Integer
        Console.OutputEncoding = New Text.UTF8Encoding(False)
        ' Le démarrage ouvre le formulaire, la fermeture le ferme : l'un passe en premier, l'autre en dernier.
        For Each Classe In GetType(Programme).Assembly.GetTypes().OrderBy(Function(T) If(T.Name = "Demarrage", 0, If(T.Name = "Fermeture", 2, 1))).ThenBy(Function(T) T.Name)
            For Each Methode In Classe.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                If Methode.GetCustomAttributes(GetType(FactAttribute), False).Length = 0 Then Continue For
                If Arguments.Length > 0 AndAlso Not (Classe.Name & "." & Methode.Name).Contains(Arguments(0)) Then Continue For
                Try
                    Methode.Invoke(Activator.CreateInstance(Classe), Nothing)
                    Reussis += 1
                    Console.WriteLine("réussi  " & Classe.Name & "." & Methode.Name)
                Catch ex As TargetInvocationException
                    Echoues += 1
                    Console.WriteLine("ÉCHOUÉ  " & Classe.Name & "." & Methode.Name & " : " & ex.InnerException.ToString())
                End Try
            Next
        Next
        Outils.Fin()
        Console.WriteLine(Reussis & " passed, " & Echoues & " failed")
        Environment.Exit(If(Echoues = 0, 0, 1))
    End Sub

End Module
