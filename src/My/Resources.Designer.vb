Namespace My.Resources

    'The images the designer reads; each is a blank placeholder for the missing art.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MyLucky7.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property audio_icon_sm4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("audio_icon_sm4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background_3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background_3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property downloadpdf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("downloadpdf"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property focusbutton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("focusbutton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lock_small1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lock_small1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pause() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pause"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
