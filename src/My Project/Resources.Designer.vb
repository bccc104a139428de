Namespace My.Resources
    ' The program's images, read from My Project\Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("BelsaVel.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Private Function GetImage(name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property pnAccList() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("pnAccList")
            End Get
        End Property

        Friend ReadOnly Property close_fill_black_24() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("close_fill_black_24")
            End Get
        End Property

        Friend ReadOnly Property check_line_black_24() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("check_line_black_24")
            End Get
        End Property

        Friend ReadOnly Property 補32x() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("補32x")
            End Get
        End Property

        Friend ReadOnly Property 清32x() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("清32x")
            End Get
        End Property

        Friend ReadOnly Property 建置() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("建置")
            End Get
        End Property

        Friend ReadOnly Property 刪單() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("刪單")
            End Get
        End Property

        Friend ReadOnly Property checkbox_circle_fill_b() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("checkbox_circle_fill_b")
            End Get
        End Property

        Friend ReadOnly Property checkbox_circle_fill_g() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("checkbox_circle_fill_g")
            End Get
        End Property

        Friend ReadOnly Property checkbox_circle_fill_y() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("checkbox_circle_fill_y")
            End Get
        End Property

        Friend ReadOnly Property checkbox_blank_circle_line_g() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("checkbox_blank_circle_line_g")
            End Get
        End Property

        Friend ReadOnly Property checkbox_blank_line() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("checkbox_blank_line")
            End Get
        End Property

        Friend ReadOnly Property eye_line_y() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("eye_line_y")
            End Get
        End Property

        Friend ReadOnly Property delete_bin_2_fill() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("delete_bin_2_fill")
            End Get
        End Property

        Friend ReadOnly Property toggle_line_g() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("toggle_line_g")
            End Get
        End Property

        Friend ReadOnly Property line_fill_48_y() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("line_fill_48_y")
            End Get
        End Property

        Friend ReadOnly Property file_list_2_fill1() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("file_list_2_fill1")
            End Get
        End Property

        Friend ReadOnly Property error_warning_line_p() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("error_warning_line_p")
            End Get
        End Property

        Friend ReadOnly Property Ripple_200px() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("Ripple_200px")
            End Get
        End Property
    End Module
End Namespace
