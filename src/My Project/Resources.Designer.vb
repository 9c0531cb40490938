Namespace My.Resources

    '''<summary>
    '''  The program's images. Each is a blank placeholder for art that isn't here.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SIO8Fidelidad.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property TarjetaUGOn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TarjetaUGOn"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TarjetaUGOff() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TarjetaUGOff"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property testimonials_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("testimonials_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property animation() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("animation"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property animation1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("animation1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property e_commerce2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("e_commerce2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property e_commerce21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("e_commerce21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property credit_card2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("credit_card2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property credit_card21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("credit_card21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shoping_cart() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shoping_cart"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shoping_cart1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shoping_cart1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property competitors() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("competitors"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property competitors1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("competitors1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property best_product() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("best_product"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property best_product1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("best_product1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property task() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("task"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property task1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("task1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zoom__2_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zoom__2_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save__2_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save__2_"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
