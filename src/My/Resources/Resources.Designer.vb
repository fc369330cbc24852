Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("LorviNix.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property kitdata() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("kitdata", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Pro_Evolution_Soccer_2013_Screenshot_2018_01_21___01_44_59_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pro Evolution Soccer 2013 Screenshot 2018.01.21 - 01.44.59.40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pro_Evolution_Soccer_2013_Screenshot_2018_01_21___01_48_42_37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pro Evolution Soccer 2013 Screenshot 2018.01.21 - 01.48.42.37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pro_Evolution_Soccer_2013_Screenshot_2018_01_21___01_49_39_87() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pro Evolution Soccer 2013 Screenshot 2018.01.21 - 01.49.39.87", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pro_Evolution_Soccer_2013_Screenshot_2018_01_21___01_55_16_39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pro Evolution Soccer 2013 Screenshot 2018.01.21 - 01.55.16.39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pro_Evolution_Soccer_2013_Screenshot_2018_01_21___01_59_32_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pro Evolution Soccer 2013 Screenshot 2018.01.21 - 01.59.32.04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pro_Evolution_Soccer_2013_Screenshot_2018_01_29___18_48_38_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pro Evolution Soccer 2013 Screenshot 2018.01.29 - 18.48.38.33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property thumbnail2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("thumbnail2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property update_of() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("update_of", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Module
End Namespace
