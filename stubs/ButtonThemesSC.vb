' Stand-in for the outside control's theme list: themes are numbered 0 to 46, Button1 to Button47.
Namespace SonicClickSuperButton
    Public Enum ButtonThemesSC
        Button1 = 0
        Button47 = 46
    End Enum
End Namespace
