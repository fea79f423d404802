Namespace My.Resources

    ''' <summary>
    ''' Images of the forms, read from Konstruktion.Resources (My Project\Resources.resx).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Konstruktion.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Bauform1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bauform1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bauform2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bauform2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Baugröße() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Baugröße"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bieg1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bieg1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bieg2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bieg2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bieg3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bieg3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dichte() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Dichte"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Drehmoment() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Drehmoment"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Durchgangsloch() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Durchgangsloch"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gewichtskraft() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gewichtskraft"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Isolation() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Isolation"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Masse() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Masse"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Reibung() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Reibung"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Reihen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Reihen"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Screw2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Screw2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Screw7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Screw7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Screw8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Screw8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Senkung_Senk1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Senkung_Senk1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Senkung_Zyl() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Senkung_Zyl"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Trägheitsmoment() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Trägheitsmoment"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Typenschild() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Typenschild"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wirkungsgrad() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Wirkungsgrad"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property screw() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("screw"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
