''' <summary>
''' Strongly typed access to the program's resources in My/Resources.resx.
''' </summary>
Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("StatManager.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property logo_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property field_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("field_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property scatter_chart_image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("scatter_chart_image"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property field_icon1000x1000Color() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("field_icon1000x1000Color"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property field_icon403x403Color___Copy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("field_icon403x403Color___Copy"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splash_screen_img() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("splash_screen_img"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property field() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("field"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Reports() As String
            Get
                Return ResourceManager.GetString("Reports")
            End Get
        End Property

        Friend ReadOnly Property update_db_1_1() As String
            Get
                Return ResourceManager.GetString("update_db_1_1")
            End Get
        End Property

        Friend ReadOnly Property update_db_1_2() As String
            Get
                Return ResourceManager.GetString("update_db_1_2")
            End Get
        End Property

        Friend ReadOnly Property update_db_1_3() As String
            Get
                Return ResourceManager.GetString("update_db_1_3")
            End Get
        End Property

        Friend ReadOnly Property update_db_2_0() As String
            Get
                Return ResourceManager.GetString("update_db_2_0")
            End Get
        End Property

        Friend ReadOnly Property schema() As String
            Get
                Return ResourceManager.GetString("schema")
            End Get
        End Property

    End Module
End Namespace
