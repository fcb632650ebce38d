' Declares the product editions Free, Pro and ProTrial, valued 0, 1 and 2.
Namespace SharedPreferences

    Public Enum EditionType
        [Free]
        Pro
        ProTrial
    End Enum

End Namespace
