Namespace My.Resources

    ''' <summary>
    ''' The program's images, read from My\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TemplateMaker.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property テンプレート1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("テンプレート1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property テンプレート2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("テンプレート2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property テンプレート3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("テンプレート3"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
