Option Strict On
Option Explicit On

Namespace My.Resources

    ' The project's own resources (Resources.resx): the calculator's key pictures.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Evtelor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Blue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Blue"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Calc() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Calc"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Grey() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Grey"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Red() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Red"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
