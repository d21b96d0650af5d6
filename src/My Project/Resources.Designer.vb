' The images of My Project/Resources.resx: all of them are one blank placeholder (kosong.png).
Namespace My.Resources
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Pembayaran_Listrik_Pasca_Bayar.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Entypo_d83d_0__128() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Entypo_d83d_0__128"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Entypo_d83d_0__64() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Entypo_d83d_0__64"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Entypo_d83d_0__641() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Entypo_d83d_0__641"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Entypo_d83d_0__642() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Entypo_d83d_0__642"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Entypo_d83d_0__643() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Entypo_d83d_0__643"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Entypo_e736_0__64() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Entypo_e736_0__64"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Entypo_e73d_0__256() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Entypo_e73d_0__256"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FontAwesome_f0e7_0__128() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("FontAwesome_f0e7_0__128"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FontAwesome_f0e7_0__64() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("FontAwesome_f0e7_0__64"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FontAwesome_f155_0__128() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("FontAwesome_f155_0__128"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FontAwesome_f155_0__64() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("FontAwesome_f155_0__64"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IP_PLN() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("IP_PLN"), Bitmap)
            End Get
        End Property
    End Module
End Namespace
