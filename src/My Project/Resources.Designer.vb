Namespace My.Resources

    'The strongly typed resources of My Project/Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EkvUzel_vb.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property lightbulboff() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lightbulboff"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lightbulbon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lightbulbon"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
