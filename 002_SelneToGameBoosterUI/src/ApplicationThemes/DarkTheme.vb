' Dark color theme based on BaseTheme, keeping one selection back color fixed after construction.
Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Controls

Namespace ApplicationThemes

    Partial Public Class DarkTheme
        Inherits BaseTheme

#Region " Fields "

        ''' <summary>
        ''' Accent for the selected navigation-header button. Because it is ReadOnly, it can be
        ''' assigned only here or in a constructor, so NavHeaderButtonSelectBackColor returns the
        ''' same value for the whole life of the instance.
        ''' </summary>
        Private ReadOnly selectBackColor As Color

#End Region

        ''' <summary>
        ''' The constructor sets only the selection accent. The property initializers below also run
        ''' during construction, after the BaseTheme constructor and before this body's statement.
        ''' </summary>
        Public Sub New()
            ' Three-argument FromArgb gives an opaque color (alpha 255). This RGB equals
            ' NavHeaderButtonSelectBorderColor, so a selected button's fill and border are the
            ' same blue in this theme.
            selectBackColor = Color.FromArgb(0, 122, 204)
        End Sub

        ''' <summary>
        ''' Name string reported for this theme; the light theme reports "Light".
        ''' </summary>
        Public Overrides ReadOnly Property ThemeName As String = "Dark"
        ''' <summary>
        ''' The footer background equals the normal footer button background at 32,32,32, so an idle
        ''' button blends into the footer and only its 60,60,60 border outlines it.
        ''' </summary>
        Public Overrides ReadOnly Property MainFooterBackColor As Color = Color.FromArgb(32, 32, 32)
        Public Overrides ReadOnly Property MainFooterBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property MainFooterButtonNormalBackColor As Color = Color.FromArgb(32, 32, 32)
        Public Overrides ReadOnly Property MainFooterButtonNormalForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property MainFooterButtonNormalBorderColor As Color = Color.FromArgb(60, 60, 60)
        ''' <summary>
        ''' States step lighter: 32 when normal, 45,45,48 on hover and 62,62,64 on press. The 241
        ''' fore color stays the same in all three, so only the background shows the state.
        ''' </summary>
        Public Overrides ReadOnly Property MainFooterButtonHoverBackColor As Color = Color.FromArgb(45, 45, 48)
        Public Overrides ReadOnly Property MainFooterButtonHoverForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property MainFooterButtonHoverBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property MainFooterButtonPressBackColor As Color = Color.FromArgb(62, 62, 64)
        Public Overrides ReadOnly Property MainFooterButtonPressForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property MainFooterButtonPressBorderColor As Color = Color.FromArgb(60, 60, 60)
        ''' <summary>
        ''' Game-mode buttons copy the footer button values exactly: 32, then 45,45,48, then
        ''' 62,62,64 for the background, and a 60,60,60 border in every state.
        ''' </summary>
        Public Overrides ReadOnly Property GameModeButtonNormalBackColor As Color = Color.FromArgb(32, 32, 32)
        Public Overrides ReadOnly Property GameModeButtonNormalForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property GameModeButtonNormalBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property GameModeButtonHoverBackColor As Color = Color.FromArgb(45, 45, 48)
        Public Overrides ReadOnly Property GameModeButtonHoverForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property GameModeButtonHoverBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property GameModeButtonPressBackColor As Color = Color.FromArgb(62, 62, 64)
        Public Overrides ReadOnly Property GameModeButtonPressForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property GameModeButtonPressBorderColor As Color = Color.FromArgb(60, 60, 60)
        ''' <summary>
        ''' The separator uses the same 60,60,60 gray as every border in this theme.
        ''' </summary>
        Public Overrides ReadOnly Property GameModeButtonSeparatorColor As Color = Color.FromArgb(60, 60, 60)
        ''' <summary>
        ''' Quick-action buttons get back and border colors only, with no fore color in this class.
        ''' They follow the same 32 / 45 / 62 background sequence.
        ''' </summary>
        Public Overrides ReadOnly Property QuickActionsButtonNormalBackColor As Color = Color.FromArgb(32, 32, 32)
        Public Overrides ReadOnly Property QuickActionsButtonNormalBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property QuickActionsButtonHoverBackColor As Color = Color.FromArgb(45, 45, 48)
        Public Overrides ReadOnly Property QuickActionsButtonHoverBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property QuickActionsButtonPressBackColor As Color = Color.FromArgb(62, 62, 64)
        Public Overrides ReadOnly Property QuickActionsButtonPressBorderColor As Color = Color.FromArgb(60, 60, 60)
        ''' <summary>
        ''' The header background at 24,24,24 is darker than the 32,32,32 normal button fill, so
        ''' header buttons stand slightly lighter than the strip behind them.
        ''' </summary>
        Public Overrides ReadOnly Property NavHeaderBackColor As Color = Color.FromArgb(24, 24, 24)
        Public Overrides ReadOnly Property NavHeaderBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property NavHeaderButtonNormalBackColor As Color = Color.FromArgb(32, 32, 32)
        Public Overrides ReadOnly Property NavHeaderButtonNormalForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property NavHeaderButtonNormalBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property NavHeaderButtonHoverBackColor As Color = Color.FromArgb(45, 45, 48)
        Public Overrides ReadOnly Property NavHeaderButtonHoverForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property NavHeaderButtonHoverBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property NavHeaderButtonPressBackColor As Color = Color.FromArgb(62, 62, 64)
        Public Overrides ReadOnly Property NavHeaderButtonPressForeColor As Color = Color.FromArgb(241, 241, 241)
        Public Overrides ReadOnly Property NavHeaderButtonPressBorderColor As Color = Color.FromArgb(60, 60, 60)
        ''' <summary>
        ''' Unlike its neighbours, this property has no initializer. Its getter returns the field
        ''' set in the constructor each time it is read.
        ''' </summary>
        Public Overrides ReadOnly Property NavHeaderButtonSelectBackColor As Color
            Get
                Return selectBackColor
            End Get
        End Property
        ''' <summary>
        ''' White text on the blue selection fill, brighter than the 241 used for the normal, hover
        ''' and press states.
        ''' </summary>
        Public Overrides ReadOnly Property NavHeaderButtonSelectForeColor As Color = Color.FromArgb(255, 255, 255)
        Public Overrides ReadOnly Property NavHeaderButtonSelectBorderColor As Color = Color.FromArgb(0, 122, 204)
        ''' <summary>
        ''' Options-menu buttons define back and border colors but no fore color or press border
        ''' color here. Their glyph is colored by the three image properties below.
        ''' </summary>
        Public Overrides ReadOnly Property OptionsMenuButtonNormalBackColor As Color = Color.FromArgb(32, 32, 32)
        Public Overrides ReadOnly Property OptionsMenuButtonNormalBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property OptionsMenuButtonHoverBackColor As Color = Color.FromArgb(45, 45, 48)
        Public Overrides ReadOnly Property OptionsMenuButtonHoverBorderColor As Color = Color.FromArgb(60, 60, 60)
        Public Overrides ReadOnly Property OptionsMenuButtonPressBackColor As Color = Color.FromArgb(62, 62, 64)
        Public Overrides ReadOnly Property OptionsMenuButtonImageColor As Color = Color.FromArgb(241, 241, 241)
        ''' <summary>
        ''' The glyph brightens from 241 to 255 on hover and dims to 200 on press, while the press
        ''' background moves the other way, lightening to 62,62,64.
        ''' </summary>
        Public Overrides ReadOnly Property OptionsMenuButtonImageHoverColor As Color = Color.FromArgb(255, 255, 255)
        Public Overrides ReadOnly Property OptionsMenuButtonImagePressColor As Color = Color.FromArgb(200, 200, 200)

    End Class

End Namespace
