Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BrabeDex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _6934108_abstract_background() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_6934108_abstract_background"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BriraVex_logo_14_400() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BriraVex_logo_14_400"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property genuine() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("genuine"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Main1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Main1"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
