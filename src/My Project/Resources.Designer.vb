Namespace My.Resources

    'Strongly typed access to the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Karshenasi.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Add1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delet16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delet16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delet24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delet24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Paint() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Paint"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Save"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _306_232_1_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("306_232_1_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _306_232_2_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("306_232_2_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7514_64x64x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("7514_64x64x32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _Exit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Exit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel241() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel241"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eraser_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eraser_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eye1_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eye1_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ok_24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paint_bucket24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paint_bucket24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save124() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save124"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property search() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("search"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
