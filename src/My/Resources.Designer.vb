Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("visitimer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property sound1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sound1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sound2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sound2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
