Namespace My.Resources

    'The images of the form's buttons and title (blank placeholders in ..\Resources).
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EFXLITE_62M.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property btn_Receive() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_Receive", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_SaveAs() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_SaveAs", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_Send() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_Send", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_open", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_stop() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_stop", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property title1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("title1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
