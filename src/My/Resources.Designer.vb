Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  The program's typed resources, read from QuaroFen.Resources (Resources.resx).
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("QuaroFen.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property pencil() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pencil"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rubber() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rubber"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
