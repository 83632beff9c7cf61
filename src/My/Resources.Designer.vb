Namespace My.Resources

    ''' <summary>The images in My/Resources.resx.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Lode_Runner.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Save_Icon_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Save_Icon_1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DeleteIcon_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DeleteIcon_1"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
