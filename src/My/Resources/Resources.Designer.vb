Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Vrací ukládající do mezipamìti instanci ResourceManager používanou touto tøídou.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SheetMetalParts.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Pøepisuje vlastnost CurrentUICulture aktuálního vlákna pro všechna
        '  vyhledávání prostøedkù s použitím této tøídy prostøedku.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property About() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("About", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný øetìzec.
        '</summary>
        Friend ReadOnly Property EULA() As String
            Get
                Return ResourceManager.GetString("EULA", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný øetìzec.
        '</summary>
        Friend ReadOnly Property HELP() As String
            Get
                Return ResourceManager.GetString("HELP", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Icon.
        '</summary>
        Friend ReadOnly Property Icons() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Icons", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0007", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0008() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0008", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0009() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0009", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PIC0012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIC0012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Vyhledá lokalizovaný prostøedek typu System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property sscreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sscreen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
