Namespace My.Resources

    'The images of the forms, from My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("eDiary4U.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Office_Customer_Male_Light_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Office_Customer_Male_Light_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property right1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("right1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tit"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
