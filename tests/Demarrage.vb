Imports System.IO
Imports SOLRIVEL

Public Class Demarrage

    <Fact>
    Public Sub LeFormulaireSOuvreAvecLaDocumentationEtEcritStudioTransfertIni()
        File.Delete(Path.Combine(Travail, "StudioTransfert.ini"))
        Dim F = Formulaire()
        Assert.Equal(5, F.OngletsST.TabPages.Count)
        Assert.Contains("Documentation, fonctions et processus", F.RichTextBoxDFP.Text)
        Assert.True(File.Exists(Path.Combine(Travail, "StudioTransfert.ini")))
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Width \ 2, F.Left)
    End Sub

End Class
