Namespace My.Resources
    ''' <summary>
    ''' The program's images, read from Resources.resx (blank placeholders until the art is
    ''' supplied).
    ''' </summary>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TorveLin.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Aggiorna() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aggiorna"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Attenzione() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Attenzione"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Avanti() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Avanti"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Casa() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Casa"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Indietro() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Indietro"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property genere() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("genere"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icona_menu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icona_menu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property impostazioni1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("impostazioni1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lista() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lista"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minimizza2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minimizza2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pagina() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pagina"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property preferitigrande() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("preferitigrande"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property preferito3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("preferito3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vaia() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vaia"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
