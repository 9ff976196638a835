Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Dorsavo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property buharbasdenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("buharbasdenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kareseldenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kareseldenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property geometrikdenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("geometrikdenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tersgeometrikdenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tersgeometrikdenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hoerldenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hoerldenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tershoerldenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tershoerldenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property karsiliklikareseldenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("karsiliklikareseldenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property isikapasitesidenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("isikapasitesidenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property micmendenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("micmendenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property enb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("enb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lojistikdenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lojistikdenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property buyuyendenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("buyuyendenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sregdenk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sregdenk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KuvvetDenklemi() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KuvvetDenklemi"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TersKuvvetDenklemi() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TersKuvvetDenklemi"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UstelDenklem() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UstelDenklem"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TersUstelDenklem() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TersUstelDenklem"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogDenklemi() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogDenklemi"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TersLogDenklem() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TersLogDenklem"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KokDenklemi() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KokDenklemi"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KarsilikliDenklem() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KarsilikliDenklem"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HiperbolikDenklem() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HiperbolikDenklem"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
