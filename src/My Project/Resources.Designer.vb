Namespace My.Resources

    ' The images of My Project/Resources.resx, read as My.Resources.Resources.NAME.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("VDJ_8_Profiles_By_ValvoTec.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property LOGO_6_fw() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LOGO_6_fw"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property memo_fw() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("memo_fw"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
