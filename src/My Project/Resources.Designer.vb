Namespace My.Resources

    'The images in Resources.resx, read by the forms' designers.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ActiveKeyring.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property VSObject_Event1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VSObject_Event1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_161() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add_161"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_161() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_161"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Webcontrol_Pswrecovery() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Webcontrol_Pswrecovery"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EditInformation() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EditInformation"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property documents_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("documents_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_open_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_open_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_open_161() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_open_161"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VSProject_brokenlink() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VSProject_brokenlink"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HTMLPasswordHS() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HTMLPasswordHS"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
