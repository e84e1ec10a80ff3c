Namespace My.Resources

    ' My.Resources: the pictures that the forms' designers name (blank placeholders in Resources/).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Mecano_plus.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Action_add() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Action_add"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Action_db_add() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Action_db_add"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Action_ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Action_ok"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Action_run() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Action_run"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Actions_sreen_lock() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actions_sreen_lock"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property App_login_manager() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("App_login_manager"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BadgeMultiply() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BadgeMultiply"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Car1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Car1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ColoursMap() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ColoursMap"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Facture_view() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Facture_view"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Plugins() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Plugins"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property carparts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("carparts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property database() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("database"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forbidden() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("forbidden"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property white_fond() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("white_fond"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
