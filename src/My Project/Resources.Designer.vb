Namespace My.Resources

    ''' <summary>
    ''' The pictures that the windows show: the Excel picture on Form6's export button and the
    ''' picture in Form2 that restores the default heating values.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property excel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("excel"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wttia() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Wttia"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
