Namespace My.Resources

    'Module des ressources du projet : une propriété Bitmap par image de Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private ReadOnly ResourceManager As New Global.System.Resources.ResourceManager("À_l_épreuve_des_balles.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property AdversairVide() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AdversairVide"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bouclier() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bouclier"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Chargeur() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Chargeur"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fond() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fond"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Initiales() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Initiales"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pistolet() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pistolet"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
