Namespace My.Resources

    '''<summary>
    '''  The project's resources (My Project\Resources.resx), looked up by name.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DaldaLor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  The Alignment item's picture, kept as PNG bytes.
        '''</summary>
        Friend ReadOnly Property Left_Justified() As Global.System.Drawing.Bitmap
            Get
                Dim bytes As Byte() = CType(ResourceManager.GetObject("Left_Justified"), Byte())
                Return New Global.System.Drawing.Bitmap(New Global.System.IO.MemoryStream(bytes))
            End Get
        End Property

    End Module

End Namespace
