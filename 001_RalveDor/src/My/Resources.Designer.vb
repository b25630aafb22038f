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
                    resourceMan = New Global.System.Resources.ResourceManager("RalveDor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Background_Off_White() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Background_Off_White"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iSync() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iSync"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
