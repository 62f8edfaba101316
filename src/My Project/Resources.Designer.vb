Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property About__2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("About__2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property camera2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("camera2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Email__2_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Email__2_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flag_canada() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flag_canada"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Icon08__41_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Icon08__41_"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
