Namespace My.Resources
    'Images of the windows; each one is a blank placeholder (Resources\blank.png).
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("HB.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property principal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("principal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fondo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fondo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fondo_Modulos() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fondo_Modulos"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property V_rectangular() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("V_rectangular"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property V_rectangular1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("V_rectangular1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property V_rectangular2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("V_rectangular2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property orificio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("orificio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Orificio1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Orificio1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Orificio2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Orificio2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property compuerta() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("compuerta"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property compuerta1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("compuerta1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property compuerta2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("compuerta2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
