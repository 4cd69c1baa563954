Namespace My.Resources

    '''<summary>A strongly-typed resource module, for looking up the images and the sound of the alarm clock.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ALARM_CLOCK.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Alarm() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Alarm"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ringout() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ringout")
            End Get
        End Property

        Friend ReadOnly Property Time() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Time"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
