Namespace My.Resources

    ''' <summary>
    ''' Reads the images kept in My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("_12.TorviRix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property TELRANOR_아이콘_PNG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TELRANOR_아이콘_PNG"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
