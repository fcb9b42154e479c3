Imports System.IO
Imports SOLRIVEL

Public Class Demarrage

    <Fact>
    Public Sub LeFormulaireSOuvreAvecLaDocumentationEtEcritStudioTransfertIni()
        ' The file is deleted before the form is fetched, so the check that follows shows the form
        ' writes it.
        File.Delete(Path.Combine(Travail, "StudioTransfert.ini"))
        Dim F = Formulaire()
        Assert.Equal(5, F.OngletsST.TabPages.Count)
        Assert.Contains("Documentation, fonctions et processus", F.RichTextBoxDFP.Text)
        Assert.True(File.Exists(Path.Combine(Travail, "StudioTransfert.ini")))
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Width \ 2, F.Left)
    End Sub

    <Fact>
    Public Sub UnAviSynthSansMultithreadingEstSignale()
        Dim Petit = Path.GetTempFileName()
        ' A 1000-byte library gets the single MultiThread warning, while a 1,000,000-byte one gets
        ' no box at all.
        File.WriteAllBytes(Petit, New Byte(999) {})
        Assert.Contains("bibliothèque MultiThread d'AviSynth", Repondre(DialogResult.OK, Sub() VD_link.ControleAviSynthMT(Petit)).Single())
        File.WriteAllBytes(Petit, New Byte(999999) {})
        Assert.Equal(0, Repondre(DialogResult.OK, Sub() VD_link.ControleAviSynthMT(Petit)).Count)
    End Sub

End Class
