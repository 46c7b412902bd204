'------------------------------------------------------------------------------
' My.Resources: the pictures that the forms show. The art is missing, so every name points at
' one blank placeholder (Resources/blank.png) in Resources.resx.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApp1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Accept_icon24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Accept_icon24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Actions_edit_clear_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actions_edit_clear_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property binary_icon1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("binary_icon1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property data_download_icon32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("data_download_icon32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property data_info_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("data_info_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Document_save_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Document_save_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit_file_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit_file_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FAQ_icon1080() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FAQ_icon1080"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Money_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Money_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property open_file_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("open_file_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property process_info_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("process_info_icon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
