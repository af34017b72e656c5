' Stand-in for ComponentOne's C1.Win.C1Ribbon, a commercial control library that no registry serves here.
' It holds only what slEtiq uses: a plain Form whose BackgroundColor paints its background.

Public Class C1RibbonForm
    Inherits Form

    Public Property BackgroundColor As Color
        Get
            Return BackColor
        End Get
        Set(value As Color)
            BackColor = value
        End Set
    End Property

    Public Property VisualStyleHolder As VisualStyle

End Class

Public Enum VisualStyle
    Office2007Blue
End Enum
