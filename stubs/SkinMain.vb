' Stand-in for CCWin.SkinMain, the skinned base form of the designer's skin library, which is not
' to be had here. The dialogs use no member of it beyond Form's, so it is a plain Form.
Namespace CCWin
    Public Class SkinMain
        Inherits Form
    End Class
End Namespace
