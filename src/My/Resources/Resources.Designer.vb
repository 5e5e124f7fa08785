Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Una classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("slideshowimg.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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

        Friend ReadOnly Property slideshow_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_17", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_18", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_19", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_20", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_23", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_28", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_29", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_30", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slideshow_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slideshow_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
