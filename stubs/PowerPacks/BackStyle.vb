' Stand-in for Microsoft.VisualBasic.PowerPacks.BackStyle: whether a shape's inside is filled with its BackColor.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

End Namespace
