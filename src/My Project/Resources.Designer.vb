Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Rubrica.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property azienda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("azienda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Contatto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Contatto"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
