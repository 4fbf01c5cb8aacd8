Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("UWin_20130304_DEMO.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property _00_referenzkarte_deutschland_12_5proz_lin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_00_referenzkarte_deutschland_12_5proz_lin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property bockfen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bockfen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property doppelfen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("doppelfen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property doppelfen_einfach() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("doppelfen_einfach", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property einfachfen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("einfachfen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property keine_verschattung() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("keine_verschattung", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_links_oben() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_links_oben", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_oben() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_oben", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_rechts_links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_rechts_links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_rechts_oben() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_rechts_oben", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_überall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_überall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_vorne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_vorne", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_vorne_links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_vorne_links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_vorne_links_oben() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_vorne_links_oben", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_vorne_oben() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_vorne_oben", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_vorne_rechts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_vorne_rechts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_vorne_rechts_links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_vorne_rechts_links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_vorne_rechts_links_oben() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_vorne_rechts_links_oben", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property verschattung_vorne_rechts_oben() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verschattung_vorne_rechts_oben", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
