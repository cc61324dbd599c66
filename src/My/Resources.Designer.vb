Namespace My.Resources

    ''' <summary>
    '''   A strongly-typed resource class, for looking up localized strings, etc.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("iPhoneTalvaria.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property about() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("about"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ajax_loader() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ajax_loader"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property i4s8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("i4s8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property load() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("load"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property newloading() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("newloading"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
