' Defines the colour contract for a visual theme: each concrete theme overrides these read-only
' properties to supply a name and the colours for the footer, game-mode buttons, quick-action
' buttons, navigation header and options menu. Most button groups have separate Normal, Hover and
' Press sets, and navigation buttons add a Select set, so each visual state has its own colours.
' Because every member is MustOverride, a theme compiles only once it supplies all of them, and a
' property added here must be added to every theme.
Imports System.Drawing

Namespace ApplicationThemes

    Public MustInherit Class BaseTheme

        ''' <summary>
        ''' Each subclass returns its own label here, and nothing in this class checks that names
        ''' differ between themes.
        ''' </summary>
        Public MustOverride ReadOnly Property ThemeName As String

        ' Main Footer
        Public MustOverride ReadOnly Property MainFooterBackColor As Color
        Public MustOverride ReadOnly Property MainFooterBorderColor As Color

        ' Main Footer / Oyun Modu Butonlari
        Public MustOverride ReadOnly Property MainFooterButtonNormalBackColor As Color
        ''' <summary>
        ''' In each state the fore colour sits beside the back and border colours, so text colour
        ''' can change with the state too.
        ''' </summary>
        Public MustOverride ReadOnly Property MainFooterButtonNormalForeColor As Color
        Public MustOverride ReadOnly Property MainFooterButtonNormalBorderColor As Color

        Public MustOverride ReadOnly Property MainFooterButtonHoverBackColor As Color
        Public MustOverride ReadOnly Property MainFooterButtonHoverForeColor As Color
        Public MustOverride ReadOnly Property MainFooterButtonHoverBorderColor As Color

        Public MustOverride ReadOnly Property MainFooterButtonPressBackColor As Color
        Public MustOverride ReadOnly Property MainFooterButtonPressForeColor As Color
        Public MustOverride ReadOnly Property MainFooterButtonPressBorderColor As Color

        ' Main Footer / Game Mode
        Public MustOverride ReadOnly Property GameModeButtonNormalBackColor As Color
        Public MustOverride ReadOnly Property GameModeButtonNormalForeColor As Color
        Public MustOverride ReadOnly Property GameModeButtonNormalBorderColor As Color

        Public MustOverride ReadOnly Property GameModeButtonHoverBackColor As Color
        Public MustOverride ReadOnly Property GameModeButtonHoverForeColor As Color
        Public MustOverride ReadOnly Property GameModeButtonHoverBorderColor As Color

        Public MustOverride ReadOnly Property GameModeButtonPressBackColor As Color
        Public MustOverride ReadOnly Property GameModeButtonPressForeColor As Color
        Public MustOverride ReadOnly Property GameModeButtonPressBorderColor As Color

        ''' <summary>
        ''' There is a single separator colour with no Hover or Press variant, so it stays the same
        ''' in every button state.
        ''' </summary>
        Public MustOverride ReadOnly Property GameModeButtonSeparatorColor As Color

        ' Main Footer Buton Diğer
        Public MustOverride ReadOnly Property QuickActionsButtonNormalBackColor As Color
        ''' <summary>
        ''' Quick action buttons have only back and border colours in each of their three states,
        ''' with no fore colour.
        ''' </summary>
        Public MustOverride ReadOnly Property QuickActionsButtonNormalBorderColor As Color

        Public MustOverride ReadOnly Property QuickActionsButtonHoverBackColor As Color
        Public MustOverride ReadOnly Property QuickActionsButtonHoverBorderColor As Color

        Public MustOverride ReadOnly Property QuickActionsButtonPressBackColor As Color
        Public MustOverride ReadOnly Property QuickActionsButtonPressBorderColor As Color

        ' Main Header Back / Menu Butonlari
        Public MustOverride ReadOnly Property NavHeaderBackColor As Color
        Public MustOverride ReadOnly Property NavHeaderBorderColor As Color

        Public MustOverride ReadOnly Property NavHeaderButtonNormalBackColor As Color
        Public MustOverride ReadOnly Property NavHeaderButtonNormalForeColor As Color
        Public MustOverride ReadOnly Property NavHeaderButtonNormalBorderColor As Color

        Public MustOverride ReadOnly Property NavHeaderButtonHoverBackColor As Color
        Public MustOverride ReadOnly Property NavHeaderButtonHoverForeColor As Color
        Public MustOverride ReadOnly Property NavHeaderButtonHoverBorderColor As Color

        Public MustOverride ReadOnly Property NavHeaderButtonPressBackColor As Color
        Public MustOverride ReadOnly Property NavHeaderButtonPressForeColor As Color
        Public MustOverride ReadOnly Property NavHeaderButtonPressBorderColor As Color

        ''' <summary>
        ''' Select is a fourth state beyond Normal, Hover and Press, and only navigation header
        ''' buttons define it.
        ''' </summary>
        Public MustOverride ReadOnly Property NavHeaderButtonSelectBackColor As Color
        Public MustOverride ReadOnly Property NavHeaderButtonSelectForeColor As Color
        Public MustOverride ReadOnly Property NavHeaderButtonSelectBorderColor As Color

        ' Main Header Back / Options Butonlari
        Public MustOverride ReadOnly Property OptionsMenuButtonNormalBackColor As Color
        Public MustOverride ReadOnly Property OptionsMenuButtonNormalBorderColor As Color

        Public MustOverride ReadOnly Property OptionsMenuButtonHoverBackColor As Color
        Public MustOverride ReadOnly Property OptionsMenuButtonHoverBorderColor As Color

        ''' <summary>
        ''' Press defines only a back colour, with no border colour for options menu buttons in that
        ''' state.
        ''' </summary>
        Public MustOverride ReadOnly Property OptionsMenuButtonPressBackColor As Color

        ''' <summary>
        ''' Image colours are kept apart from back colours and have their own Normal, Hover and
        ''' Press values.
        ''' </summary>
        Public MustOverride ReadOnly Property OptionsMenuButtonImageColor As Color
        Public MustOverride ReadOnly Property OptionsMenuButtonImageHoverColor As Color
        Public MustOverride ReadOnly Property OptionsMenuButtonImagePressColor As Color

    End Class

End Namespace
