Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ui_bg_glass_75_dadada_1x400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(9794), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ui_bg_glass_75_e6e6e6_1x400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(9852), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ui_bg_glass_75_ffffff_1x400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(9910), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ui_bg_highlight_soft_75_cccccc_1x100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(9968), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ui_bg_inset_soft_95_fef1ec_1x100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10044), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property variables_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10112), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property variables_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10146), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property variables_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10176), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property views() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10204), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property views_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10218), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property views_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10244), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 向上占行() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10264), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 向下占行() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject(fSxStKlmqHyEdGRUYu.m4bpguG5abU260W8Ln.iAGT7PZUW(10276), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
