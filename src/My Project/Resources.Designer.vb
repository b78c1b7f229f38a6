'------------------------------------------------------------------------------
' Strongly typed access to the images in My Project/Resources.resx.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Alarm_Clock.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property addPhotos() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("addPhotos"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_smallBlue_search() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button_smallBlue_search"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logobmkol() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logobmkol"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
