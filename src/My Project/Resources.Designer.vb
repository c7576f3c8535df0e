Namespace My.Resources

    ''' <summary>
    ''' Les images du jeu, lues dans Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Trois.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Add100() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add100"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Add5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bear"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BigCastle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BigCastle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BigHouse() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BigHouse"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bloc() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bloc"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bot1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bot1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bot2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bot2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bot3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bot3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property broom() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("broom"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bush() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bush"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Castle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Castle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cathedral() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cathedral"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Church() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Church"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Coin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Coin"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property condo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("condo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cross() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cross"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Diamond() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Diamond"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Grass() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Grass"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Grave() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Grave"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property House() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("House"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Monster() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Monster"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property panda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("panda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Paw() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Paw"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Plateau() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Plateau"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property polarbear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("polarbear"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pouf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pouf"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Robot() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Robot"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rock"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Stone() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Stone"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tower() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tower"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tree() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tree"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TroisPtitsOurs() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TroisPtitsOurs"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vide() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Vide"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WasABear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WasABear"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property what() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("what"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
