' Declares one part of a partial Windows Forms form: the fields for its controls and a few state
' fields, with no methods. Every control field is Friend and WithEvents. Friend lets other code in
' the assembly reach it. WithEvents hooks any method whose Handles clause names the field to the
' events of each instance assigned to it. Many controls pair up by name: triples of trackbar,
' numeric box and button, text boxes ending in 2 that mirror unsuffixed ones, and check boxes
' named after trackbars. The DesignerGenerated attribute marks the class as one the Windows Forms
' designer manages.
Imports STTecnology

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StudioTransfert
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Like every WithEvents field here, each of these rich text boxes stays Nothing until an
    ''' instance is assigned, so using one before then raises NullReferenceException.
    ''' </summary>
    Friend WithEvents RichTextBoxCSF As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxSGC As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxNT As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxCDC As System.Windows.Forms.RichTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Neutre_P and Neutre_R differ only by the P and R suffixes, which also split the SemiAuto
    ''' numeric boxes below into a P set and an R set.
    ''' </summary>
    Friend WithEvents Neutre_P As System.Windows.Forms.Button
    Friend WithEvents Neutre_R As System.Windows.Forms.Button
    Friend WithEvents Recopie As System.Windows.Forms.Button
    ''' <summary>
    ''' PrintDocument is a component, not a control, and raises PrintPage only after its Print
    ''' method is called.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CBCorrectionCouleurs As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBalanceSemiAuto As System.Windows.Forms.Label
    Friend WithEvents Préréglage As System.Windows.Forms.GroupBox
    Friend WithEvents ReglageFinal As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSABleu As System.Windows.Forms.Label
    Friend WithEvents LabelSAVert As System.Windows.Forms.Label
    Friend WithEvents LabelSARouge As System.Windows.Forms.Label
    ''' <summary>
    ''' The R names form one triple for each of B, G and R: a button, a trackbar and a numeric box,
    ''' for example SemiAutoBR_R, SemiAutoBR_TrackBar and SemiAutoBR.
    ''' </summary>
    Friend WithEvents SemiAutoBR_R As System.Windows.Forms.Button
    Friend WithEvents SemiAutoGR_R As System.Windows.Forms.Button
    Friend WithEvents SemiAutoRR_R As System.Windows.Forms.Button
    Friend WithEvents SemiAutoBR_TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents SemiAutoGR_TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents SemiAutoRR_TrackBar As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal and TrackBar.Value is an Integer, so copying between a
    ''' paired box and trackbar needs a conversion. Setting either outside its Minimum to Maximum
    ''' range raises ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents SemiAutoBR As System.Windows.Forms.NumericUpDown
    Friend WithEvents SemiAutoGR As System.Windows.Forms.NumericUpDown
    Friend WithEvents SemiAutoRR As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The P set has numeric boxes only, with no trackbar or button of its own.
    ''' </summary>
    Friend WithEvents SemiAutoBP As System.Windows.Forms.NumericUpDown
    Friend WithEvents SemiAutoGP As System.Windows.Forms.NumericUpDown
    Friend WithEvents SemiAutoRP As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each unsuffixed TBParam text box has a twin ending in 2, for example TBParamNomClip and
    ''' TBParamNomClip2. Code that fills one set must keep the matching names in step.
    ''' </summary>
    Friend WithEvents TBParamNomClip As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TBParamDureeClip As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TBParamVitesseCapteur As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TBParamLargeurClip As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TBParamHauteurClip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TBParamTailleClip As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TBParamDureeClip2 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TBParamVitesseCapteur2 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TBParamLargeurClip2 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TBParamHauteurClip2 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TBParamTailleClip2 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TBParamNomClip2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TBParamImagesClip As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TBParamImagesClip2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each filter trackbar has a text box with the same stem, for example Netteté_TrackBar and
    ''' TBNetteté. TextBox.Text is a String, so showing a trackbar's Integer Value there needs a
    ''' conversion.
    ''' </summary>
    Friend WithEvents Nettoie_TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents Netteté_TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents BTEntrelacement As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TBParamEntrelace As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TBParamEntrelace2 As System.Windows.Forms.TextBox
    Friend WithEvents TBNetteté As System.Windows.Forms.TextBox
    Friend WithEvents TBNettoyage As System.Windows.Forms.TextBox
    Friend WithEvents TBGrain As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Grain_TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents TBContour As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Contour_TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents TBRayures As System.Windows.Forms.TextBox
    Friend WithEvents Rayures_TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox.Checked is a Boolean, and setting it raises CheckedChanged only when the value
    ''' actually changes.
    ''' </summary>
    Friend WithEvents GrandeImage_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AffichageHorizontal_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Permutation_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TBParamVitesseCapture As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TBParamVitesseCapture2 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CBPasses As System.Windows.Forms.ComboBox
    Friend WithEvents TBStabilisation As System.Windows.Forms.TextBox
    Friend WithEvents Stabilisation_TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The six Apercu check boxes match the six filter trackbars by stem: Netteté, Contour, Grain,
    ''' Nettoie, Rayures and Stabilisation.
    ''' </summary>
    Friend WithEvents ApercuNettete As System.Windows.Forms.CheckBox
    Friend WithEvents ApercuContours As System.Windows.Forms.CheckBox
    Friend WithEvents ApercuGrain As System.Windows.Forms.CheckBox
    Friend WithEvents ApercuNettoie As System.Windows.Forms.CheckBox
    Friend WithEvents ApercuRayures As System.Windows.Forms.CheckBox
    Friend WithEvents ApercuStabilise As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents CBCinemascope As System.Windows.Forms.CheckBox
    Friend WithEvents TBCinemascope As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents BTRecadreAuto As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents MT_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LabelMemVD As System.Windows.Forms.Label
    ''' <summary>
    ''' For these combo boxes, SelectedIndex is -1 while nothing is selected, so code reading it
    ''' must handle that value.
    ''' </summary>
    Friend WithEvents CBRestaure As System.Windows.Forms.ComboBox

#Region "Déclarations"

    ''' <summary>
    ''' These five fields have no As clause, so they are typed Object and every use of them is late
    ''' bound. This compiles only with Option Strict Off. They hold the x of the colour tab's five
    ''' columns, as the designer places them: labels, preset, final, trackbar and N button.
    ''' </summary>
    Dim PosLabel = 10
    Dim PosP = 74
    Dim PosR = 126
    Dim PosTrack = 176
    ''' <summary>
    ''' Consecutive columns are 64, 52, 50 and 159 apart, which leaves the trackbar column far wider
    ''' than the others.
    ''' </summary>
    Dim PosN = 335
    ''' <summary>
    ''' Declared without an initializer, so it is Nothing until assigned, and calling a String
    ''' method on it before then throws NullReferenceException.
    ''' </summary>
    Dim CorrectionCouleursActive As String
    ''' <summary>
    ''' HauteurClip and Proportions are public Integer fields that start at 0. Integer division with
    ''' \ by either before it is assigned raises DivideByZeroException.
    ''' </summary>
    Public HauteurClip As Integer
    Public Proportions As Integer

#End Region

End Class
