' The menu's logo resource. The original picture is not in this repository: the property gives
' a blank placeholder of the logo box's size.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Friend ReadOnly Property WindowsApplication1() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(138, 106)
            End Get
        End Property
    End Module
End Namespace
