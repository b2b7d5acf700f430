Option Strict On
Option Explicit On


Namespace My.Resources

    ''' <summary>
    ''' The images of Resources.resx, one property each, looked up by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Legacy_Launcher_Control.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property progressbar_red() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("progressbar_red"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property progressbar_yellow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("progressbar_yellow"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property progressbar_green() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("progressbar_green"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property downloadbar() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("downloadbar"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property downloadbar_available() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("downloadbar_available"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property downloadbar_playable() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("downloadbar_playable"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property altwindow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("altwindow"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ok"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
