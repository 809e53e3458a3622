Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CV.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property head() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("head"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shdw() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shdw"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shdw_up() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shdw_up"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
