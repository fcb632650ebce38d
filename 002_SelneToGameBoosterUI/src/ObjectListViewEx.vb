' Derives a flat-styled list view from ObjectListView that implements IFlatControl and exposes
' designer settings for the border, sort indicators, disabled background, column headers, groups,
' selected, hot and unfocused selected items, and check boxes. Each setting is an auto-implemented
' property with Category, Description and DefaultValue attributes, so the Properties window can
' group it, describe it and reset it. Two private nested renderers derived from BaseRenderer each
' hold a read-only Left2Right flag. Private fields hold the control mode, the theme, numbered
' theme and state colors, opacities, fonts, a pen, a brush, a hot item style and mouse state.
Imports BrightIdeasSoftware
Imports SelneTo.FlatUI.Controls

Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' Passing GetType(ListView) makes the toolbox show the stock ListView icon for this control
''' instead of a bitmap of its own.
''' </summary>
<ToolboxBitmap(GetType(ListView))>
Public Class ObjectListViewEx
    Inherits ObjectListView
    Implements IFlatControl


#Region " ObjectListView Renderer "

    ''' <summary>
    ''' Being private and nested, it can be created only inside ObjectListViewEx; BaseRenderer
    ''' is the ObjectListView base class for item and cell renderers.
    ''' </summary>
    Private Class BorderRenderer : Inherits BaseRenderer

        ''' <summary>
        ''' A read-only auto-property can be set only by a constructor or initializer of this
        ''' class, so each instance keeps the value it was built with, or False if nothing sets
        ''' it.
        ''' </summary>
        Private ReadOnly Property Left2Right As Boolean

    End Class

    ''' <summary>
    ''' A second renderer, separate from BorderRenderer, with its own Left2Right flag and no
    ''' shared state.
    ''' </summary>
    Private Class SelectionRenderer : Inherits BaseRenderer


        Private ReadOnly Property Left2Right As Boolean


    End Class


#End Region

    ''' <summary>
    ''' ControlUIMode and ControlTheme come from the FlatUI controls namespace, the same one
    ''' that supplies IFlatControl.
    ''' </summary>
    Private _ControlMode As ControlUIMode
    Private _Theme As ControlTheme
    Private _customBackColor As Color
    Private _useCustomColors As Boolean
    ''' <summary>
    ''' These numbered colors are plain private fields with no designer attributes, so the
    ''' designer neither shows them nor writes them into form code.
    ''' </summary>
    Private _themeColor01 As Color
    Private _themeColor02 As Color
    Private _themeColor03 As Color
    Private _themeColor04 As Color
    Private _themeColor05 As Color
    Private _themeColor06 As Color
    Private _themeColor07 As Color
    Private _themeColor08 As Color
    Private _themeColor09 As Color
    Private _themeColor10 As Color
    Private _themeColor11 As Color
    Private _themeColor12 As Color
    Private _themeColor13 As Color
    Private _themeColor14 As Color
    Private _themeColor15 As Color
    Private _themeColor16 As Color
    Private _themeColor17 As Color
    Private _themeColor18 As Color
    ''' <summary>
    ''' ReadOnly fields can be assigned only at their declaration or in a constructor of this
    ''' class. The Font, Pen and SolidBrush objects they reference hold GDI+ handles until they
    ''' are disposed.
    ''' </summary>
    Private ReadOnly _headerFont As Font
    Private ReadOnly _groupFont As Font
    Private _lastMousePosition As Point
    Private _themeColor19 As Color
    ''' <summary>
    ''' HotItemStyle is ObjectListView's styling type for the item under the mouse. ReadOnly
    ''' fixes only the reference, so the object's own settings can still change.
    ''' </summary>
    Private ReadOnly _hotItemStyle As HotItemStyle
    Private ReadOnly _borderPen As Pen
    Private ReadOnly _backBrush As SolidBrush
    Private _mouseInside As Boolean
    Private _stateColor01 As Color
    ''' <summary>
    ''' The Integer opacity fields start at 0, and nothing here limits them to a range.
    ''' </summary>
    Private _stateOpacity1 As Integer
    Private _stateColor02 As Color
    Private _stateColor03 As Color
    Private _stateOpacity2 As Integer
    Private _stateColor04 As Color
    Private _stateColor05 As Color
    Private _stateColor06 As Color
    Private _stateColor07 As Color
    Private _stateColor08 As Color
    Private _stateOpacity3 As Integer
    Private _stateColor09 As Color
    Private _stateColor10 As Color
    Private _stateOpacity4 As Integer
    Private _stateColor11 As Color
    Private _stateColor12 As Color
    Private _stateOpacity5 As Integer
    Private _stateColor13 As Color
    Private _stateFlag As Boolean

#Region "Properties"

#Region "General Properties"
    ''' <summary>
    ''' DefaultValue tells the designer which value to leave out of generated code and which
    ''' value Reset restores. It does not assign the property, so this Boolean starts as False
    ''' even though the default is True.
    ''' </summary>
    <Category("Appearance"),
    Description("True to draw a border around the ListView control."),
    DefaultValue(True)>
    Public Property DrawBorder As Boolean
    ''' <summary>
    ''' With Localizable(True), a localized form can store this value per culture in its
    ''' resources. The Color converter reads "204, 206, 219" as red, green and blue with alpha
    ''' 255.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The border color of the ListView control."),
    DefaultValue(GetType(Color), "204, 206, 219")>
    Public Property BorderColor As Color
    <Category("Appearance"),
    Description("True to draw the item text before the item image."),
    DefaultValue(False)>
    Public Property TextBeforeImage As Boolean
    ''' <summary>
    ''' A name such as "Gray" converts to the known color Gray instead of to an RGB triple.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The color of the sort indicators displayed in the column headers."),
    DefaultValue(GetType(Color), "Gray")>
    Public Property SortIndicatorColor As Color
#End Region

#Region "Disabled Properties"
    ''' <summary>
    ''' This default of 238, 238, 242 is also the default of CheckBoxDisabledBackColor.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The background color of the ObjectListView when the control is disabled."),
    DefaultValue(GetType(Color), "238, 238, 242")>
    Public Property DisabledBackColor As Color

#End Region

#Region "Column Properties"
    ''' <summary>
    ''' The default 30, 30, 30 is also used for GroupForeColor, CheckMarkNormalColor and
    ''' CheckMarkHotColor.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The column header forecolor."),
    DefaultValue(GetType(Color), "30, 30, 30")>
    Public Property ColumnForeColor As Color


    <Localizable(True),
    Category("Appearance"),
    Description("The column header background color in the Normal state."),
    DefaultValue(GetType(Color), "251, 251, 251")>
    Public Property ColumnBackColor As Color
    ''' <summary>
    ''' The Normal, Hot and Pressed defaults grow darker in steps, with each channel going 251,
    ''' then 230, then 217.
    ''' </summary>
    <Localizable(True),
Category("Appearance"),
Description("The column header background color when the mouse enters the column header."),
DefaultValue(GetType(Color), "230, 230, 230")>
    Public Property ColumnBackColorHot As Color
    <Localizable(True),
    Category("Appearance"),
    Description("The column header background color when the column header is clicked."),
    DefaultValue(GetType(Color), "217, 217, 217")>
    Public Property ColumnBackColorPressed As Color
    <Localizable(True),
    Category("Appearance"),
    Description("The column header border color."),
    DefaultValue(GetType(Color), "195, 198, 213")>
    Public Property ColumnBorderColor As Color

#End Region

#Region "Group Properties"

    ''' <summary>
    ''' The setter accepts any Integer, including zero and negative values. DefaultValue(1) only
    ''' marks 1 as the value that is not serialized.
    ''' </summary>
    <Category("Appearance"),
Description("The group separator width."),
DefaultValue(1)>
    Public Property GroupSeparatorWidth As Integer


    <Localizable(True),
Category("Appearance"),
Description("The group text forecolor."),
DefaultValue(GetType(Color), "30, 30, 30")>
    Public Property GroupForeColor As Color
    <Localizable(True),
Category("Appearance"),
Description("The group background color when the mouse enters the group."),
DefaultValue(GetType(Color), "238, 249, 255")>
    Public Property GroupBackColorHot As Color
    ''' <summary>
    ''' This opacity defaults to 250, while the opacities for selected, hot and unfocused
    ''' selected items default to 255.
    ''' </summary>
    <Localizable(True),
Category("Appearance"),
Description("The opacity of the group background color when the mouse enters the group."),
DefaultValue(250)>
    Public Property GroupBackColorHotOpacity As Integer

    <Localizable(True),
    Category("Appearance"),
    Description("The group separator color in the Normal state."),
    DefaultValue(GetType(Color), "225, 226, 234")>
    Public Property GroupSeparatorColor As Color

    ''' <summary>
    ''' The hot separator default of 217, 217, 217 matches ColumnBackColorPressed.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The group separator color when the group has focus or the mouse enters the group region."),
    DefaultValue(GetType(Color), "217, 217, 217")>
    Public Property GroupSeparatorColorHot As Color

    <Localizable(True),
    Category("Appearance"),
    Description("The group expand/collapse button color."),
    DefaultValue(GetType(Color), "82, 82, 83")>
    Public Property GroupButtonColor As Color
    ''' <summary>
    ''' The hot button default of 0, 132, 219 stands apart from the near-black GroupButtonColor.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The group expand/collapse button color when the mouse enters the group button."),
    DefaultValue(GetType(Color), "0, 132, 219")>
    Public Property GroupButtonColorHot As Color
#End Region

#Region "Selection Properties"
    ''' <summary>
    ''' Selected and hot items share the back color default 223, 242, 255. Their defaults differ
    ''' only in the border: 132, 206, 255 here and Empty for hot items.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The item background color when the item is selected."),
    DefaultValue(GetType(Color), "223, 242, 255")>
    Public Property SelectedItemBackColor As Color

    <Localizable(True),
    Category("Appearance"),
    Description("The opacity of the item background color when the item is selected."),
    DefaultValue(255)>
    Public Property SelectedItemBackColorOpacity As Integer

    <Localizable(True),
    Category("Appearance"),
    Description("The item border color when the item is selected."),
    DefaultValue(GetType(Color), "132, 206, 255")>
    Public Property SelectedItemBorderColor As Color
#End Region

#Region "Hot Item Properties"
    <Localizable(True),
    Category("Appearance"),
    Description("The item background color when the item is hot tracked."),
    DefaultValue(GetType(Color), "223, 242, 255")>
    Public Property HotItemBackColor As Color
    <Localizable(True),
    Category("Appearance"),
    Description("The opacity of the item background color when the item is hot tracked."),
    DefaultValue(255)>
    Public Property HotItemBackColorOpacity As Integer
    ''' <summary>
    ''' "Empty" converts to Color.Empty, which has IsEmpty set to True and is a different value
    ''' from Color.Transparent.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The item border color when the item is hot tracked."),
    DefaultValue(GetType(Color), "Empty")>
    Public Property HotItemBorderColor As Color
#End Region

#Region "UnFocused Selected Item Properties"
    ''' <summary>
    ''' Without focus, the selected item defaults to grey, 246, 246, 246 with a 218, 218, 218
    ''' border, in place of the blue selection colors.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The item background color when the item is selected and the control has no focus."),
    DefaultValue(GetType(Color), "246, 246, 246")>
    Public Property UnFocusedSelectedItemBackColor As Color

    <Localizable(True),
    Category("Appearance"),
    Description("The opacity of the item background color when the item is selected and the control has no focus."),
    DefaultValue(255)>
    Public Property UnFocusedSelectedItemBackColorOpacity As Integer

    <Localizable(True),
    Category("Appearance"),
    Description("The item border color when the item is selected and the control has no focus."),
    DefaultValue(GetType(Color), "218, 218, 218")>
    Public Property UnFocusedSelectedItemBorderColor As Color
#End Region

#Region "CheckBox Properties"
    ''' <summary>
    ''' The twelve check box properties cover four states (Normal, Hot, MouseDown and Disabled),
    ''' each with a back color, a border color and a check-mark color.
    ''' </summary>
    <Localizable(True),
     Category("Appearance"),
     Description("The check box backcolor in the normal state."),
     DefaultValue(GetType(Color), "White")>
    Public Property CheckBoxNormalBackColor As Color

    <Localizable(True),
    Category("Appearance"),
    Description("The check box backcolor when the mouse is over the check box."),
    DefaultValue(GetType(Color), "White")>
    Public Property CheckBoxHotBackColor As Color
    ''' <summary>
    ''' In the MouseDown defaults the colors flip: the back color becomes 0, 149, 249 and
    ''' CheckMarkMouseDownColor becomes White.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The check box backcolor when the check box is clicked."),
    DefaultValue(GetType(Color), "0, 149, 249")>
    Public Property CheckBoxMouseDownBackColor As Color
    <Localizable(True),
Category("Appearance"),
Description("The check box backcolor when the check box is disabled."),
DefaultValue(GetType(Color), "238, 238, 242")>
    Public Property CheckBoxDisabledBackColor As Color

    <Localizable(True),
     Category("Appearance"),
     Description("The check box border color in the normal state."),
     DefaultValue(GetType(Color), "166, 166, 166")>
    Public Property CheckBoxNormalBorderColor As Color
    ''' <summary>
    ''' The hot and mouse-down borders share 0, 149, 249, which is the same blue as the
    ''' mouse-down back color.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The check box border color when the mouse is over the check box."),
    DefaultValue(GetType(Color), "0, 149, 249")>
    Public Property CheckBoxHotBorderColor As Color
    <Localizable(True),
   Category("Appearance"),
   Description("The check box border color when the check box is clicked."),
   DefaultValue(GetType(Color), "0, 149, 249")>
    Public Property CheckBoxMouseDownBorderColor As Color
    ''' <summary>
    ''' The disabled border and check-mark defaults are both 179, 179, 179.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The check box border color when the check box is disabled."),
    DefaultValue(GetType(Color), "179, 179, 179")>
    Public Property CheckBoxDisabledBorderColor As Color

    <Localizable(True),
    Category("Appearance"),
    Description("The check box check-mark color in the normal state."),
    DefaultValue(GetType(Color), "30, 30, 30")>
    Public Property CheckMarkNormalColor As Color

    <Localizable(True),
    Category("Appearance"),
    Description("The check box check-mark color when the mouse is over the check box."),
    DefaultValue(GetType(Color), "30, 30, 30")>
    Public Property CheckMarkHotColor As Color
    <Localizable(True),
    Category("Appearance"),
    Description("The check box check-mark color when the check box is clicked."),
    DefaultValue(GetType(Color), "White")>
    Public Property CheckMarkMouseDownColor As Color
    ''' <summary>
    ''' This is the last check box setting. Its default of 179, 179, 179 makes a disabled check
    ''' mark match the disabled border.
    ''' </summary>
    <Localizable(True),
    Category("Appearance"),
    Description("The check box check-mark color when the check box is disabled."),
    DefaultValue(GetType(Color), "179, 179, 179")>
    Public Property CheckMarkDisabledColor As Color

#End Region

#End Region


End Class
