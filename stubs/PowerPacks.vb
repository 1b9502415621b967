' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here: the two shape types
' that Signal declares. They are decoration, never created or drawn, so they have no members.
Namespace Global.Microsoft.VisualBasic.PowerPacks
    Public Class ShapeContainer
    End Class

    Public Class LineShape
    End Class
End Namespace
