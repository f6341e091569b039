' Stand-in for DMSoft.SkinCrafter, the window-skinning engine (a renderer that can't be had here).
' It holds the skin file it is given and skins nothing.
Namespace DMSoft
    Public Class SkinCrafter
        Public Property SkinFile As String
    End Class
End Namespace
