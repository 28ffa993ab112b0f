Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("IGASESforWindows.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property button() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Button_aktiv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_aktiv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Button_inaktiv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_inaktiv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property button_Mouse_over() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_Mouse_over", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_china_flagge_rechteckig_100x150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-china-flagge-rechteckig-100x150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_deutschland_flagge_rechteckig_100x167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-deutschland-flagge-rechteckig-100x167", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_frankreich_flagge_rechteckig_100x150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-frankreich-flagge-rechteckig-100x150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_grossbritannien_flagge_rechteckig_100x150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-grossbritannien-flagge-rechteckig-100x150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_italien_flagge_rechteckig_100x171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-italien-flagge-rechteckig-100x171", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_japan_flagge_rechteckig_100x150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-japan-flagge-rechteckig-100x150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_japan_flagge_rechteckig_100x1501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-japan-flagge-rechteckig-100x1501", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_niederlande_flagge_rechteckig_100x150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-niederlande-flagge-rechteckig-100x150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_polen_flagge_rechteckig_100x162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-polen-flagge-rechteckig-100x162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_russland_flagge_rechteckig_100x150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-russland-flagge-rechteckig-100x150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_spanien_flagge_rechteckig_100x144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-spanien-flagge-rechteckig-100x144", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_suedkorea_flagge_rechteckig_100x150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-suedkorea-flagge-rechteckig-100x150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_tuerkei_flagge_rechteckig_100x145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-tuerkei-flagge-rechteckig-100x145", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flagge_vereinigte_staaten_von_amerika_usa_flagge_rechteckig_100x150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flagge-vereinigte-staaten-von-amerika-usa-flagge-rechteckig-100x150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ICON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Unbenannt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Unbenannt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Unbenannt1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Unbenannt1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Unbenannt2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Unbenannt2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Unbenannt3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Unbenannt3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Zahnrad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Zahnrad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Zahnrad1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Zahnrad1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
