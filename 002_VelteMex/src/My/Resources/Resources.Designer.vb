Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  Les images de VelteMex (My/Resources/Resources.resx), lues par leur nom.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("VelteMex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property banniere() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("banniere"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flecheDroite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flecheDroite"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flecheGauche() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flecheGauche"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
