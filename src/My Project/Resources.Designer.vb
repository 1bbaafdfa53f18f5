Namespace My.Resources

    ''' <summary>
    ''' The program's images (My Project\Resources.resx): the comms LED off and on.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("HS3.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property OFF_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OFF_2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BLUE_ON2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BLUE_ON2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
