Namespace My.Resources

    'The pictures that TriangleDescription and MultiplyingFractions show, read from Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MathsTestForKids.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DownRight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DownRight"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IsoscelesTriangle1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IsoscelesTriangle1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightAngleTrianle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightAngleTrianle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightAngledTriangle1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightAngledTriangle1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ScaleneTriangle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ScaleneTriangle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StraightLine() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("StraightLine"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UpRight3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UpRight3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property areaTri1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("areaTri1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrowRight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrowRight"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
