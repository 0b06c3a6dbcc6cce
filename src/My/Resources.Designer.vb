Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  Classe de ressource fortement typée, pour rechercher les images de My\Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Gestionnaire_de_Collection_TelneTec.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Chat() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Chat"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Globe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Globe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aqua_back() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("aqua_back"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aqua_header1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("aqua_header1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property email() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("email"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property header1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("header1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property header2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("header2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property left() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("left"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("splash"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
