' Selects light or dark interface colours, with SystemDefault at -1, Light at 0 and Dark at 1.
Namespace SharedPreferences

    Public Enum UIColorMode
        SystemDefault = -1
        Light
        Dark
    End Enum

End Namespace
