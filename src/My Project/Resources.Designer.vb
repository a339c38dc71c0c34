Namespace My.Resources

    ''' <summary>
    ''' The images of Resources.resx, read through My.Resources.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("VelbeNo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function Image(name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property btn_add() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_add")
            End Get
        End Property

        Friend ReadOnly Property btn_buynow() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_buynow")
            End Get
        End Property

        Friend ReadOnly Property btn_delete() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_delete")
            End Get
        End Property

        Friend ReadOnly Property btn_edu0() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_edu0")
            End Get
        End Property

        Friend ReadOnly Property btn_edu1() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_edu1")
            End Get
        End Property

        Friend ReadOnly Property btn_emp0() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_emp0")
            End Get
        End Property

        Friend ReadOnly Property btn_emp1() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_emp1")
            End Get
        End Property

        Friend ReadOnly Property btn_exit0() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_exit0")
            End Get
        End Property

        Friend ReadOnly Property btn_exit01() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_exit01")
            End Get
        End Property

        Friend ReadOnly Property btn_exit1() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_exit1")
            End Get
        End Property

        Friend ReadOnly Property btn_first() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_first")
            End Get
        End Property

        Friend ReadOnly Property btn_help0() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_help0")
            End Get
        End Property

        Friend ReadOnly Property btn_help1() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_help1")
            End Get
        End Property

        Friend ReadOnly Property btn_last() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_last")
            End Get
        End Property

        Friend ReadOnly Property btn_mil0() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_mil0")
            End Get
        End Property

        Friend ReadOnly Property btn_mil1() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_mil1")
            End Get
        End Property

        Friend ReadOnly Property btn_next() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_next")
            End Get
        End Property

        Friend ReadOnly Property btn_previous() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_previous")
            End Get
        End Property

        Friend ReadOnly Property btn_ref0() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_ref0")
            End Get
        End Property

        Friend ReadOnly Property btn_ref1() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_ref1")
            End Get
        End Property

        Friend ReadOnly Property btn_save() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_save")
            End Get
        End Property

        Friend ReadOnly Property btn_self0() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_self0")
            End Get
        End Property

        Friend ReadOnly Property btn_self01() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_self01")
            End Get
        End Property

        Friend ReadOnly Property btn_self1() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_self1")
            End Get
        End Property

        Friend ReadOnly Property btn_settings0() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_settings0")
            End Get
        End Property

        Friend ReadOnly Property btn_settings1() As Global.System.Drawing.Bitmap
            Get
                Return Image("btn_settings1")
            End Get
        End Property

        Friend ReadOnly Property menu_01() As Global.System.Drawing.Bitmap
            Get
                Return Image("menu_01")
            End Get
        End Property

        Friend ReadOnly Property unlock() As Global.System.Drawing.Bitmap
            Get
                Return Image("unlock")
            End Get
        End Property
    End Module

End Namespace
