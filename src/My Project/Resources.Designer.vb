Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up the images in Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("jaltalin.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        
        Friend ReadOnly Property _77() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_77"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property calc() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("calc"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _exit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_exit"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property open() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("open"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
