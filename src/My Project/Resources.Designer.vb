Namespace My.Resources

    'A strongly-typed resource class, for looking up localized strings, etc.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Gold_TimeOff.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property start() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("start"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property _stop() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("stop"), System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
