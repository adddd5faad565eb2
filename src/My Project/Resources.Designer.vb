Namespace My.Resources

    ''' <summary>
    ''' Reads the pictures kept in Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Drum_Set_Tutorial.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Drummer() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Drummer"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BassDrum() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BassDrum"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SnareDrum() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SnareDrum"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TomToms() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TomToms"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FloorTom() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FloorTom"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HiHat() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HiHat"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CrashCymbal() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CrashCymbal"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RideCymbal() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RideCymbal"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
