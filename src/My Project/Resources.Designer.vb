Namespace My.Resources

    ''' <summary>
    ''' The images in Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Safety_Break_2._0._0.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property InfoG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("InfoG"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SBlogo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SBlogo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Safey_Break_B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Safey_Break_B"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
