' The program's language switch: windows that show text listen to OnLanguageChanged.
Friend Module LanguageEngine

    Public Event OnLanguageChanged()

End Module
