Namespace My.Resources

    '''<summary>
    '''  The program's images, linked from Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SystemInformation.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Background_Off_White() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Background_Off_White"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_Time_48x48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_Time_48x48"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
