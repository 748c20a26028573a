' The project's strongly typed resources from My Project/Resources.resx: the images of the symbol
' buttons on Form3 and Form4.

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ExpressIt.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Face2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Face3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Face4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Face5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Face6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Face7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face7"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Face8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face8"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Face10() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face10"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Face11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Face11"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
