Option Strict On
Option Explicit On


Namespace My.Resources

    'This module holds the project's strongly typed resources, read from Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("synovo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property gartatix_edu_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gartatix_edu_logo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
