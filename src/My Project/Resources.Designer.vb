Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("CalEEMod.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property CalEEModLogoBIG_transparent_resized() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CalEEModLogoBIG_transparent_resized"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
