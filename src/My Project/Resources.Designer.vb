'------------------------------------------------------------------------------
' Strongly-typed resource module for My Project/Resources.resx.
'------------------------------------------------------------------------------
Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BarberShop.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property CASHDROP1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CASHDROP1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EDITCUSTOMER2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EDITCUSTOMER2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LOGIN1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LOGIN1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NEWCUSTOMER1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NEWCUSTOMER1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NOSALE1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NOSALE1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NOTEPAD1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NOTEPAD1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property POSimage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("POSimage"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property REPORTBUG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("REPORTBUG"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SALE1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SALE1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SPC1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SPC1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property STOCKDELIVERY1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("STOCKDELIVERY1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property STORESETUP2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("STORESETUP2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backspace() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("backspace"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property customers() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("customers"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property enter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("enter"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fullstop() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fullstop"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property greentest() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("greentest"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property keypadsmall() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("keypadsmall"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property managermenu() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("managermenu"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nosale() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nosale"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ok_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sets() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sets"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property smallback() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("smallback"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property smalltri() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("smalltri"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tillfinal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tillfinal"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
