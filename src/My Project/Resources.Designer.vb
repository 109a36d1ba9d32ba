' Die Bilder des Programms. Die Grafiken fehlen: jede Datei unter Resources ist ein leerer Platzhalter.
Namespace My.Resources

    Friend Module Resources

        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("TablettEmulator15.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property mnuTsErw0() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("mnuTsErw0"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnuTsFix0() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("mnuTsFix0"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnuTsAus() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("mnuTsAus"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnuTsHil() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("mnuTsHil"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnuRegistrierung() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("mnuRegistrierung"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mnuTsMin() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("mnuTsMin"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EINST_SP_deu() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("EINST_SP_deu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EINST_SP_EngUsa() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("EINST_SP_EngUsa"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
