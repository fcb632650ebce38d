' Lists the interface accent colours grouped by hue, with SystemDefault fixed at -1 and the rest
' numbered in declaration order.
Namespace SharedPreferences

    Public Enum UIAccentColor
        ' Extra
        ' colors
        SystemDefault = -1 'https://docs.microsoft.com/en-us/windows/win32/direct2d/color-management
        ' Orange/Red/Pink
        OrangeRed
        ''' <summary>
        ''' OrangeRed takes 0 after -1, so Rust is 1 and each later member counts on by one;
        ''' inserting a member renumbers every one after it.
        ''' </summary>
        Rust
        ModRed
        BrickRed
        PaleRed
        Red
        ' Violet/Purple
        PlumLight
        Plum
        OrchidLight
        Orchid
        ' Blue/deep Blue
        Blue
        NavyBlue
        IrisPastel
        IrisSpring
        ' Red/Violet
        VioletRedLight
        VioletRed
        ' Teal/Turquiose/Green/LightGreen
        Seafoam
        SeafoamTeal
        MintLight
        MintDark
        TurfGreen
        SportGreen
        MeadowGreen
        Green
    End Enum

End Namespace
