Namespace My.Resources

    '<summary>
    '  The project's icons (blank placeholders in Resources\Blank.ico), read from My\Resources.resx.
    '</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("AsToyBox.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property AsToyBox_Green() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("AsToyBox_Green", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property AsToyBox_Red() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("AsToyBox_Red", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property As_Aya_60() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("As_Aya_60", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property As_Riku_60() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("As_Riku_60", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property As_Mika_60() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("As_Mika_60", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property As_Pen_60() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("As_Pen_60", resourceCulture), System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
