'------------------------------------------------------------------------------
' The chart images of the two atlases, read from My Project/Resources.resx.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ATLAS.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _05_MO_Orgãos() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05_MO_Orgãos"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05_Extraordinarios() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05_Extraordinarios"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05_NascenteFonte() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05_NascenteFonte"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05_ShuAntigo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05_ShuAntigo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05_ShuDorsais() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05_ShuDorsais"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MS_ant_C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MS_ant_C"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MS_ant_G() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MS_ant_G"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MS_ant_K() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MS_ant_K"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MS_post_D() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MS_post_D"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MS_post_H() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MS_post_H"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MS_post_L() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MS_post_L"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MI_ant_E() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MI_ant_E"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MI_ant_F() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MI_ant_F"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MI_ant_N() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MI_ant_N"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MI_post_I() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MI_post_I"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MI_post_J() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MI_post_J"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06_MI_post_M() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06_MI_post_M"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
