Namespace My.Resources

    ''' <summary>
    ''' The project's images (Resources.resx), as My.Resources.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CutPlan.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property 切土工() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("切土工", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 新斜面() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("新斜面", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 第一集() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("第一集", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property チェック4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("チェック4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 標準のり面勾配() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("標準のり面勾配", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
