Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    '''  The images of Resources.resx (placeholders: blank, or a plain square of the colour their
    '''  name says).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("M3EXP.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Alert3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Alert3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ArrangeSideBySideHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ArrangeSideBySideHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AudioHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AudioHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Connect() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Connect"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Control_ProgressBar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Control_ProgressBar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FullScreen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FullScreen"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GRAPH07() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GRAPH07"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OptionsHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OptionsHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Readecu() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Readecu"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RendaRa_MicroLogo1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RendaRa_MicroLogo1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RestartHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RestartHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Shortcut() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Shortcut"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ShowRulelinesHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ShowRulelinesHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Trend1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Trend1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Writeecu() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Writeecu"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_close2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_close2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_piccolo_grigio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_piccolo_grigio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_piccolo_rosso() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_piccolo_rosso"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_piccolo_verde() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_piccolo_verde"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pdf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pdf"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property quadrato_grande_rosso() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("quadrato_grande_rosso"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property quadrato_grande_verde() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("quadrato_grande_verde"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
