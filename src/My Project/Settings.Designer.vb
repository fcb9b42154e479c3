Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AffichageHorizontal() As Boolean
            Get
                Return CType(Me("AffichageHorizontal"),Boolean)
            End Get
            Set
                Me("AffichageHorizontal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CinemaScope() As Boolean
            Get
                Return CType(Me("CinemaScope"),Boolean)
            End Get
            Set
                Me("CinemaScope") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GrandeImage() As Boolean
            Get
                Return CType(Me("GrandeImage"),Boolean)
            End Get
            Set
                Me("GrandeImage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MultiThread() As Boolean
            Get
                Return CType(Me("MultiThread"),Boolean)
            End Get
            Set
                Me("MultiThread") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Permutation() As Boolean
            Get
                Return CType(Me("Permutation"),Boolean)
            End Get
            Set
                Me("Permutation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VisuContours() As Boolean
            Get
                Return CType(Me("VisuContours"),Boolean)
            End Get
            Set
                Me("VisuContours") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VisuDeraye() As Boolean
            Get
                Return CType(Me("VisuDeraye"),Boolean)
            End Get
            Set
                Me("VisuDeraye") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VisuGrain() As Boolean
            Get
                Return CType(Me("VisuGrain"),Boolean)
            End Get
            Set
                Me("VisuGrain") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VisuNettete() As Boolean
            Get
                Return CType(Me("VisuNettete"),Boolean)
            End Get
            Set
                Me("VisuNettete") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VisuNettoie() As Boolean
            Get
                Return CType(Me("VisuNettoie"),Boolean)
            End Get
            Set
                Me("VisuNettoie") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VisuStabilisation() As Boolean
            Get
                Return CType(Me("VisuStabilisation"),Boolean)
            End Get
            Set
                Me("VisuStabilisation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FichierBrut() As String
            Get
                Return CType(Me("FichierBrut"),String)
            End Get
            Set
                Me("FichierBrut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RepertoireResultat() As String
            Get
                Return CType(Me("RepertoireResultat"),String)
            End Get
            Set
                Me("RepertoireResultat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property OngletActif() As String
            Get
                Return CType(Me("OngletActif"),String)
            End Get
            Set
                Me("OngletActif") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Flux")>  _
        Public Property Methode() As String
            Get
                Return CType(Me("Methode"),String)
            End Get
            Set
                Me("Methode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Argentique dans le flux")>  _
        Public Property ArgentiqueVideo() As String
            Get
                Return CType(Me("ArgentiqueVideo"),String)
            End Get
            Set
                Me("ArgentiqueVideo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3-Progressif")>  _
        Public Property Type() As String
            Get
                Return CType(Me("Type"),String)
            End Get
            Set
                Me("Type") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property Vtv() As String
            Get
                Return CType(Me("Vtv"),String)
            End Get
            Set
                Me("Vtv") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("18")>  _
        Public Property Vfilm() As String
            Get
                Return CType(Me("Vfilm"),String)
            End Get
            Set
                Me("Vfilm") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Couleur")>  _
        Public Property Couleur() As String
            Get
                Return CType(Me("Couleur"),String)
            End Get
            Set
                Me("Couleur") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Muet")>  _
        Public Property Audio() As String
            Get
                Return CType(Me("Audio"),String)
            End Get
            Set
                Me("Audio") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4-Non")>  _
        Public Property Redresse() As String
            Get
                Return CType(Me("Redresse"),String)
            End Get
            Set
                Me("Redresse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2-Non")>  _
        Public Property Recadre() As String
            Get
                Return CType(Me("Recadre"),String)
            End Get
            Set
                Me("Recadre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Non")>  _
        Public Property Restaure() As String
            Get
                Return CType(Me("Restaure"),String)
            End Get
            Set
                Me("Restaure") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Non")>  _
        Public Property FormatImage() As String
            Get
                Return CType(Me("FormatImage"),String)
            End Get
            Set
                Me("FormatImage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Correction semi-automatique")>  _
        Public Property CorrectionCouleurs() As String
            Get
                Return CType(Me("CorrectionCouleurs"),String)
            End Get
            Set
                Me("CorrectionCouleurs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0-Passes 1 & 2")>  _
        Public Property Passe() As String
            Get
                Return CType(Me("Passe"),String)
            End Get
            Set
                Me("Passe") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Total")>  _
        Public Property Traitement() As String
            Get
                Return CType(Me("Traitement"),String)
            End Get
            Set
                Me("Traitement") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Debut() As String
            Get
                Return CType(Me("Debut"),String)
            End Get
            Set
                Me("Debut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Fin() As String
            Get
                Return CType(Me("Fin"),String)
            End Get
            Set
                Me("Fin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Pas d'interpolation")>  _
        Public Property Interpolation() As String
            Get
                Return CType(Me("Interpolation"),String)
            End Get
            Set
                Me("Interpolation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1-Xvid")>  _
        Public Property Compression() As String
            Get
                Return CType(Me("Compression"),String)
            End Get
            Set
                Me("Compression") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1280")>  _
        Public Property MemMax() As Integer
            Get
                Return CType(Me("MemMax"),Integer)
            End Get
            Set
                Me("MemMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalageAudio() As Integer
            Get
                Return CType(Me("DecalageAudio"),Integer)
            End Get
            Set
                Me("DecalageAudio") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Haut() As Integer
            Get
                Return CType(Me("Haut"),Integer)
            End Get
            Set
                Me("Haut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Bas() As Integer
            Get
                Return CType(Me("Bas"),Integer)
            End Get
            Set
                Me("Bas") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Gauche() As Integer
            Get
                Return CType(Me("Gauche"),Integer)
            End Get
            Set
                Me("Gauche") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Droite() As Integer
            Get
                Return CType(Me("Droite"),Integer)
            End Get
            Set
                Me("Droite") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Stabilisation() As Integer
            Get
                Return CType(Me("Stabilisation"),Integer)
            End Get
            Set
                Me("Stabilisation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Deraye() As Integer
            Get
                Return CType(Me("Deraye"),Integer)
            End Get
            Set
                Me("Deraye") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nettoie() As Integer
            Get
                Return CType(Me("Nettoie"),Integer)
            End Get
            Set
                Me("Nettoie") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Grain() As Integer
            Get
                Return CType(Me("Grain"),Integer)
            End Get
            Set
                Me("Grain") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Contour() As Integer
            Get
                Return CType(Me("Contour"),Integer)
            End Get
            Set
                Me("Contour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nettete() As Integer
            Get
                Return CType(Me("Nettete"),Integer)
            End Get
            Set
                Me("Nettete") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2.39")>  _
        Public Property RapportCinemascope() As Decimal
            Get
                Return CType(Me("RapportCinemascope"),Decimal)
            End Get
            Set
                Me("RapportCinemascope") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property GainAutoP() As Decimal
            Get
                Return CType(Me("GainAutoP"),Decimal)
            End Get
            Set
                Me("GainAutoP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BlancsAutoP() As Decimal
            Get
                Return CType(Me("BlancsAutoP"),Decimal)
            End Get
            Set
                Me("BlancsAutoP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AjusteHistoP() As Decimal
            Get
                Return CType(Me("AjusteHistoP"),Decimal)
            End Get
            Set
                Me("AjusteHistoP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SaturationP() As Decimal
            Get
                Return CType(Me("SaturationP"),Decimal)
            End Get
            Set
                Me("SaturationP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ContrasteP() As Decimal
            Get
                Return CType(Me("ContrasteP"),Decimal)
            End Get
            Set
                Me("ContrasteP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LuminositeP() As Decimal
            Get
                Return CType(Me("LuminositeP"),Decimal)
            End Get
            Set
                Me("LuminositeP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SemiAutoRP() As Decimal
            Get
                Return CType(Me("SemiAutoRP"),Decimal)
            End Get
            Set
                Me("SemiAutoRP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GainRP() As Decimal
            Get
                Return CType(Me("GainRP"),Decimal)
            End Get
            Set
                Me("GainRP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalRP() As Decimal
            Get
                Return CType(Me("DecalRP"),Decimal)
            End Get
            Set
                Me("DecalRP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GammaRP() As Decimal
            Get
                Return CType(Me("GammaRP"),Decimal)
            End Get
            Set
                Me("GammaRP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SemiAutoGP() As Decimal
            Get
                Return CType(Me("SemiAutoGP"),Decimal)
            End Get
            Set
                Me("SemiAutoGP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GainGP() As Decimal
            Get
                Return CType(Me("GainGP"),Decimal)
            End Get
            Set
                Me("GainGP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalGP() As Decimal
            Get
                Return CType(Me("DecalGP"),Decimal)
            End Get
            Set
                Me("DecalGP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GammaGP() As Decimal
            Get
                Return CType(Me("GammaGP"),Decimal)
            End Get
            Set
                Me("GammaGP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SemiAutoBP() As Decimal
            Get
                Return CType(Me("SemiAutoBP"),Decimal)
            End Get
            Set
                Me("SemiAutoBP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GainBP() As Decimal
            Get
                Return CType(Me("GainBP"),Decimal)
            End Get
            Set
                Me("GainBP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalBP() As Decimal
            Get
                Return CType(Me("DecalBP"),Decimal)
            End Get
            Set
                Me("DecalBP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GammaBP() As Decimal
            Get
                Return CType(Me("GammaBP"),Decimal)
            End Get
            Set
                Me("GammaBP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GainP() As Decimal
            Get
                Return CType(Me("GainP"),Decimal)
            End Get
            Set
                Me("GainP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalP() As Decimal
            Get
                Return CType(Me("DecalP"),Decimal)
            End Get
            Set
                Me("DecalP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GammaP() As Decimal
            Get
                Return CType(Me("GammaP"),Decimal)
            End Get
            Set
                Me("GammaP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property GainAutoR() As Decimal
            Get
                Return CType(Me("GainAutoR"),Decimal)
            End Get
            Set
                Me("GainAutoR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BlancsAutoR() As Decimal
            Get
                Return CType(Me("BlancsAutoR"),Decimal)
            End Get
            Set
                Me("BlancsAutoR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AjusteHistoR() As Decimal
            Get
                Return CType(Me("AjusteHistoR"),Decimal)
            End Get
            Set
                Me("AjusteHistoR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SaturationR() As Decimal
            Get
                Return CType(Me("SaturationR"),Decimal)
            End Get
            Set
                Me("SaturationR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ContrasteR() As Decimal
            Get
                Return CType(Me("ContrasteR"),Decimal)
            End Get
            Set
                Me("ContrasteR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LuminositeR() As Decimal
            Get
                Return CType(Me("LuminositeR"),Decimal)
            End Get
            Set
                Me("LuminositeR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SemiAutoRR() As Decimal
            Get
                Return CType(Me("SemiAutoRR"),Decimal)
            End Get
            Set
                Me("SemiAutoRR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GainRR() As Decimal
            Get
                Return CType(Me("GainRR"),Decimal)
            End Get
            Set
                Me("GainRR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalRR() As Decimal
            Get
                Return CType(Me("DecalRR"),Decimal)
            End Get
            Set
                Me("DecalRR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GammaRR() As Decimal
            Get
                Return CType(Me("GammaRR"),Decimal)
            End Get
            Set
                Me("GammaRR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SemiAutoGR() As Decimal
            Get
                Return CType(Me("SemiAutoGR"),Decimal)
            End Get
            Set
                Me("SemiAutoGR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GainGR() As Decimal
            Get
                Return CType(Me("GainGR"),Decimal)
            End Get
            Set
                Me("GainGR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalGR() As Decimal
            Get
                Return CType(Me("DecalGR"),Decimal)
            End Get
            Set
                Me("DecalGR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GammaGR() As Decimal
            Get
                Return CType(Me("GammaGR"),Decimal)
            End Get
            Set
                Me("GammaGR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SemiAutoBR() As Decimal
            Get
                Return CType(Me("SemiAutoBR"),Decimal)
            End Get
            Set
                Me("SemiAutoBR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GainBR() As Decimal
            Get
                Return CType(Me("GainBR"),Decimal)
            End Get
            Set
                Me("GainBR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalBR() As Decimal
            Get
                Return CType(Me("DecalBR"),Decimal)
            End Get
            Set
                Me("DecalBR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GammaBR() As Decimal
            Get
                Return CType(Me("GammaBR"),Decimal)
            End Get
            Set
                Me("GammaBR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GainR() As Decimal
            Get
                Return CType(Me("GainR"),Decimal)
            End Get
            Set
                Me("GainR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DecalR() As Decimal
            Get
                Return CType(Me("DecalR"),Decimal)
            End Get
            Set
                Me("DecalR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property GammaR() As Decimal
            Get
                Return CType(Me("GammaR"),Decimal)
            End Get
            Set
                Me("GammaR") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.SOLRIVEL.My.MySettings
            Get
                Return Global.SOLRIVEL.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
