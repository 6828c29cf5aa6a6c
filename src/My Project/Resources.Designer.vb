Namespace My.Resources
    ''' <summary>The images of My Project/Resources.resx.</summary>
    Friend Module Resources
        Private ResourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If ResourceMan Is Nothing Then ResourceMan = New Global.System.Resources.ResourceManager("Pelmerel.Resources", GetType(Resources).Assembly)
                Return ResourceMan
            End Get
        End Property

        Friend ReadOnly Property AGSLicence2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AGSLicence2"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
