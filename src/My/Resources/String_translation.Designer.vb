Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class String_translation

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("IGASESforWindows.String_translation", GetType(String_translation).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property Acetylen() As String
            Get
                Return ResourceManager.GetString("Acetylen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aluminium() As String
            Get
                Return ResourceManager.GetString("Aluminium", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ammoniak() As String
            Get
                Return ResourceManager.GetString("Ammoniak", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Andere_Materialien() As String
            Get
                Return ResourceManager.GetString("Andere_Materialien", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Argon() As String
            Get
                Return ResourceManager.GetString("Argon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Benutzer() As String
            Get
                Return ResourceManager.GetString("Benutzer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Butan() As String
            Get
                Return ResourceManager.GetString("Butan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Butylen() As String
            Get
                Return ResourceManager.GetString("Butylen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Chlor() As String
            Get
                Return ResourceManager.GetString("Chlor", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Chlorwasserstoff() As String
            Get
                Return ResourceManager.GetString("Chlorwasserstoff", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dicyan() As String
            Get
                Return ResourceManager.GetString("Dicyan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Druck() As String
            Get
                Return ResourceManager.GetString("Druck", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Durchfluss() As String
            Get
                Return ResourceManager.GetString("Durchfluss", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Energie() As String
            Get
                Return ResourceManager.GetString("Energie", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ethan() As String
            Get
                Return ResourceManager.GetString("Ethan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ethylen() As String
            Get
                Return ResourceManager.GetString("Ethylen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property feld_leer() As String
            Get
                Return ResourceManager.GetString("feld_leer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FrageIGASES() As String
            Get
                Return ResourceManager.GetString("FrageIGASES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Helium() As String
            Get
                Return ResourceManager.GetString("Helium", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hochlegierte_Stähle() As String
            Get
                Return ResourceManager.GetString("Hochlegierte_Stähle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Keine_Anwendung() As String
            Get
                Return ResourceManager.GetString("Keine_Anwendung", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kohlendioxid() As String
            Get
                Return ResourceManager.GetString("Kohlendioxid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kohlenmonoxid() As String
            Get
                Return ResourceManager.GetString("Kohlenmonoxid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Krypton() As String
            Get
                Return ResourceManager.GetString("Krypton", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Kupfer() As String
            Get
                Return ResourceManager.GetString("Kupfer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Länge() As String
            Get
                Return ResourceManager.GetString("Länge", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Luft() As String
            Get
                Return ResourceManager.GetString("Luft", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Masse() As String
            Get
                Return ResourceManager.GetString("Masse", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Metall() As String
            Get
                Return ResourceManager.GetString("Metall", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Methan() As String
            Get
                Return ResourceManager.GetString("Methan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Methylchlorid() As String
            Get
                Return ResourceManager.GetString("Methylchlorid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Neon() As String
            Get
                Return ResourceManager.GetString("Neon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Neustart() As String
            Get
                Return ResourceManager.GetString("Neustart", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nicht_legierte_Stähle() As String
            Get
                Return ResourceManager.GetString("Nicht_legierte_Stähle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nickel() As String
            Get
                Return ResourceManager.GetString("Nickel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property no_access_registry() As String
            Get
                Return ResourceManager.GetString("no_access_registry", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Propan() As String
            Get
                Return ResourceManager.GetString("Propan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Propylen() As String
            Get
                Return ResourceManager.GetString("Propylen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Sauerstoff() As String
            Get
                Return ResourceManager.GetString("Sauerstoff", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property schutzgase() As String
            Get
                Return ResourceManager.GetString("schutzgase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Schwefeldioxid() As String
            Get
                Return ResourceManager.GetString("Schwefeldioxid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Schwefelhexafluorid() As String
            Get
                Return ResourceManager.GetString("Schwefelhexafluorid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Schwefelwasserstoff() As String
            Get
                Return ResourceManager.GetString("Schwefelwasserstoff", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Silan() As String
            Get
                Return ResourceManager.GetString("Silan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Spezial() As String
            Get
                Return ResourceManager.GetString("Spezial", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Stickoxydul() As String
            Get
                Return ResourceManager.GetString("Stickoxydul", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Stickstoff() As String
            Get
                Return ResourceManager.GetString("Stickstoff", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Stickstoffmonoxid() As String
            Get
                Return ResourceManager.GetString("Stickstoffmonoxid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Temperatur() As String
            Get
                Return ResourceManager.GetString("Temperatur", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Umrechner() As String
            Get
                Return ResourceManager.GetString("Umrechner", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Verfahren() As String
            Get
                Return ResourceManager.GetString("Verfahren", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Volumen() As String
            Get
                Return ResourceManager.GetString("Volumen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Wasserstoff() As String
            Get
                Return ResourceManager.GetString("Wasserstoff", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property wrong_format() As String
            Get
                Return ResourceManager.GetString("wrong_format", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Xenon() As String
            Get
                Return ResourceManager.GetString("Xenon", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
