' The native THUMBBUTTONMASK and THUMBBUTTONFLAGS values that the Thumbbutton structure holds.

<Flags>
Public Enum ThumbButtonMask As UInteger
    Bitmap = &H1
    Icon = &H2
    Tooltip = &H4
    Flags = &H8
End Enum

<Flags>
Public Enum ThumbButtonFlags As UInteger
    Enabled = &H0
    Disabled = &H1
    DismissOnClick = &H2
    NoBackground = &H4
    Hidden = &H8
    NonInteractive = &H10
End Enum
