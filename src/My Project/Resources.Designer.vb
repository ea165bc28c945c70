Namespace My.Resources

    'The images of My Project/Resources.resx, by name.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("OnlineGPATSoft.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property CDSC() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CDSC"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DTvge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DTvge"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EFGbe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EFGbe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FSFge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FSFge"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NameGpat() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NameGpat"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PC() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PC"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TADve() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TADve"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VCD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VCD"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VFIecds() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VFIecds"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WFKS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WFKS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tDTS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tDTS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property violetBtn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("violetBtn"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
