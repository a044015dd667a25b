Namespace My.Resources

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Genealogy_Research_Professional.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property daffy2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("daffy2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_Turn_Off_01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_Turn_Off_01", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _921() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("921", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Binoculars_01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Binoculars_01", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _Stop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Stop", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_Refresh_01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_Refresh_01", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property home() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("home", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_Next_01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_Next_01", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_Previous_01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_Previous_01", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property brisanix1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("brisanix1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
