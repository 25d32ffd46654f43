Namespace My.Resources

    ''' <summary>
    ''' The strongly-typed images of Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Shutisstor_V_14._1._2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property clk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clk"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clk_call() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clk_call"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property timer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("timer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property timer_call() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("timer_call"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
