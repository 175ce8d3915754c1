Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Třída prostředku s příznakem silného typu, slouží k vyhledávání přeložených řetězců atd.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Vrací instanci ResourceManager použitou touto třídou.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Gold_RemindBoard.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Přepisuje vlastnost CurrentUICulture aktuálního vlákna pro všechna
        '''  vyhledávání prostředků za využití této třídy prostředku s příznakem silného typu.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property iko_dnes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_dnes", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_dnes1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_dnes1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_dnes2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_dnes2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_dnes3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_dnes3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_dnes4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_dnes4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_nej() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_nej", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_nen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_nen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_niz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_niz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_nor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_nor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_vys() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_vys", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iko_zad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iko_zad", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property off_panel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("off_panel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pri_nejvyssi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pri_nejvyssi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pri_neni() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pri_neni", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pri_nizka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pri_nizka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pri_normalni() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pri_normalni", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pri_vysoka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pri_vysoka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pri_zadna() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pri_zadna", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
