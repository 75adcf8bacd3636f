Namespace My.Resources

    'A strongly-typed resource class, for looking up the pictures and the sound of the puzzle.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property A1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rila() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rila"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sanpa() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("sanpa")
            End Get
        End Property
    End Module
End Namespace
