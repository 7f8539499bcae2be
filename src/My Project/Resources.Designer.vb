Option Strict On
Option Explicit On

Namespace My.Resources

    'Strongly typed access to the images in Resources.resx, in the form the resource generator writes.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Fenmebex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _1cuarto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1cuarto", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2cuarto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_2cuarto", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3cuarto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3cuarto", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4cuarto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_4cuarto", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property agregar_info() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("agregar_info", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property check1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("check1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clientes() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clientes", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property diskette() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("diskette", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property imprimir() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("imprimir", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nuevo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nuevo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property proceso() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("proceso", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property revision() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("revision", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property security1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("security1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UNIDAD1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UNIDAD1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Unidad_Patona1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Unidad_Patona1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Unidad_Rabon1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Unidad_Rabon1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Unidad_Sencillo1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Unidad_Sencillo1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UNIDAD_Tanque() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UNIDAD_Tanque", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zoom() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zoom", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
