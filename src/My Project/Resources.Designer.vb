Namespace My.Resources

    'The images of My Project/Resources.resx, all blank placeholders in Resources/.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Elite_Desktop_Lock_2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Glass() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Glass"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lock_pressed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lock_pressed"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lock_Unpressed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lock_Unpressed"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lock_pressed2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lock_pressed2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1302769968_button_blue_repeat() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1302769968_button_blue_repeat"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1302822142_Delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1302822142_Delete"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
