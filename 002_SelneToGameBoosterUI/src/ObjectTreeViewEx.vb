' Declares a TreeListView subclass with designer-visible Appearance properties that hold colors,
' opacities and a width for the border, column headers, sort indicators, groups, item states, tree
' lines and check boxes. Alongside them it keeps private color, pen, brush and font fields and a
' nested renderer derived from ObjectListView's BaseRenderer. The public properties are plain
' auto-properties, so assigning one only stores the value and nothing in them triggers a repaint.
' Their DefaultValue attributes tell the Windows Forms designer which value to leave out of
' generated code and which value Reset restores; they assign nothing at run time.
Imports BrightIdeasSoftware
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Controls

<ToolboxBitmap(GetType(TreeView))> _
Partial Public Class ObjectTreeViewEx
    Inherits TreeListView
    Implements IFlatControl

#Region " Appearance "

#Region " Enums "

    ''' <summary>
    ''' Holds this instance's FlatUI ControlUIMode value; the Enums region contains only this
    ''' field and the theme field below, not enum declarations.
    ''' </summary>
    Private uiModeValue As ControlUIMode

    ''' <summary>
    ''' Holds this instance's FlatUI ControlTheme value, kept separately from the UI mode field
    ''' above.
    ''' </summary>
    Private themeValue As ControlTheme

#End Region

#Region " Properties "

    ''' <summary>
    ''' DefaultValue(True) only marks True as the value the designer skips when it writes the
    ''' form's code; the auto-property itself holds whatever was last assigned.
    ''' </summary>
    <Category("Appearance")> _
  <DefaultValue(True)> _
  <Description("True to draw a border around the TreeListView control.")> _
    Public Property DrawBorder As Boolean

    ''' <summary>
    ''' The designer converts the string "204, 206, 219" to a Color through ColorConverter,
    ''' giving R 204, G 206, B 219 with full alpha. Localizable(True) lets a localized form
    ''' store a different value for each culture in its resource file.
    ''' </summary>
    <Localizable(True)> _
   <Category("Appearance")> _
   <DefaultValue(GetType(Color), "204, 206, 219")> _
   <Description("The border color of the TreeListView control.")> _
    Public Property BorderColor As Color

    ''' <summary>
    ''' A named string such as "Gray" converts to the known color Color.Gray. Color equality
    ''' also compares whether a color is named, so Color.FromArgb(128, 128, 128) has the same
    ''' RGB yet still differs from the default and is serialized.
    ''' </summary>
    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "Gray")> _
     <Description("The color of the sort indicators displayed in the column headers.")> _
    Public Property SortIndicatorColor As Color

    <Localizable(True)> _
   <Category("Appearance")> _
   <DefaultValue(GetType(Color), "238, 238, 242")> _
   <Description("The background color of the TreeListView when the control is disabled.")> _
    Public Property DisabledBackColor As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "30, 30, 30")> _
     <Description("The column header forecolor.")> _
    Public Property ColumnForeColor As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "251, 251, 251")> _
     <Description("The column header background color in the Normal state.")> _
    Public Property ColumnBackColor As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "230, 230, 230")> _
     <Description("The column header background color when the mouse enters the column header.")> _
    Public Property ColumnBackColorHot As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "217, 217, 217")> _
     <Description("The column header background color when the column header is clicked.")> _
    Public Property ColumnBackColorPressed As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "195, 198, 213")> _
     <Description("The column header border color.")> _
    Public Property ColumnBorderColor As Color

    ''' <summary>
    ''' The designer default is 1, but the Integer type allows zero or negative widths and this
    ''' auto-property does not clamp them.
    ''' </summary>
    <Category("Appearance")> _
     <DefaultValue(1)> _
     <Description("The group separator width.")> _
    Public Property GroupSeparatorWidth As Integer

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "30, 30, 30")> _
     <Description("The group text forecolor.")> _
    Public Property GroupForeColor As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "238, 249, 255")> _
     <Description("The group background color when the mouse enters the group.")> _
    Public Property GroupBackColorHot As Color

    ''' <summary>
    ''' The designer default opacity here is 250, just below the 255 default used for the
    ''' selected, hot and unfocused item opacities; the Integer type sets no bound on the value.
    ''' </summary>
    <Localizable(True)> _
     <Category("Appearance")> _
   <DefaultValue(250)> _
   <Description("The opacity of the group background color when the mouse enters the group.")> _
    Public Property GroupBackColorHotOpacity As Integer

    <Localizable(True)> _
    <Category("Appearance")> _
    <DefaultValue(GetType(Color), "225, 226, 234")> _
    <Description("The group separator color in the Normal state.")> _
    Public Property GroupSeparatorColor As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "217, 217, 217")> _
     <Description("The group separator color when the group has focus or the mouse enters the group.")> _
    Public Property GroupSeparatorColorHot As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "82, 82, 83")> _
     <Description("The group expand/collapse button color.")> _
    Public Property GroupButtonColor As Color

    <Localizable(True)> _
     <Category("Appearance")> _
     <DefaultValue(GetType(Color), "0, 132, 219")> _
     <Description("The group expand/collapse button color when the mouse enters the group button.")> _
    Public Property GroupButtonColorHot As Color

    ''' <summary>
    ''' The selected and hot item back colors share the default "223, 242, 255", so by default
    ''' the two states differ only in their border colors.
    ''' </summary>
    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "223, 242, 255")> _
<Description("The item background color when the item is selected.")> _
Public Property SelectedItemBackColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(255)> _
<Description("The opacity of the item background color when the item is selected.")> _
Public Property SelectedItemBackColorOpacity As Integer

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "132, 206, 255")> _
<Description("The item border color when the item is selected.")> _
Public Property SelectedItemBorderColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "223, 242, 255")> _
<Description("The item background color when the item is hot tracked.")> _
Public Property HotItemBackColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(255)> _
<Description("The opacity of the item background color when the item is hot tracked.")> _
Public Property HotItemBackColorOpacity As Integer

    ''' <summary>
    ''' The string "Empty" converts to Color.Empty, so a hot item border left unset counts as
    ''' the default and nothing is written for it.
    ''' </summary>
    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "Empty")> _
<Description("The item border color when the item is hot tracked.")> _
Public Property HotItemBorderColor As Color

    ''' <summary>
    ''' The unfocused selection defaults to a grey "246, 246, 246" fill and a "218, 218, 218"
    ''' border, unlike the blue-tinted focused selection defaults.
    ''' </summary>
    <Localizable(True)> _
  <Category("Appearance")> _
  <DefaultValue(GetType(Color), "246, 246, 246")> _
<Description("The item background color when the item is selected and the control has no focus.")> _
Public Property UnFocusedSelectedItemBackColor As Color

    <Localizable(True)> _
 <Category("Appearance")> _
 <DefaultValue(255)> _
 <Description("The opacity of the item background color when the item is selected and the control has no focus.")> _
 Public Property UnFocusedSelectedItemBackColorOpacity As Integer

    <Localizable(True)> _
 <Category("Appearance")> _
 <DefaultValue(GetType(Color), "218, 218, 218")> _
 <Description("The item border color when the item is selected and the control has no focus.")> _
Public Property UnFocusedSelectedItemBorderColor As Color

    ''' <summary>
    ''' The default tree line color "225, 226, 234" is the same as the GroupSeparatorColor
    ''' default.
    ''' </summary>
    <Localizable(True)> _
    <Category("Appearance")> _
    <DefaultValue(GetType(Color), "225, 226, 234")> _
    <Description("The TreeView line color.")> _
   Public Property LineColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "White")> _
<Description("The check box backcolor in the normal state.")> _
Public Property CheckBoxNormalBackColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "White")> _
<Description("The check box backcolor when the mouse is over the check box.")> _
Public Property CheckBoxHotBackColor As Color

    ''' <summary>
    ''' The mouse-down back color, hot border and mouse-down border all default to "0, 149,
    ''' 249"; the mouse-down check mark defaults to White so it contrasts with that fill.
    ''' </summary>
    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "0, 149, 249")> _
<Description("The check box backcolor when the check box is clicked.")> _
Public Property CheckBoxMouseDownBackColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "238, 238, 242")> _
<Description("The check box backcolor when the check box is disabled.")> _
Public Property CheckBoxDisabledBackColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "166, 166, 166")> _
<Description("The check box border color in the normal state.")> _
Public Property CheckBoxNormalBorderColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "0, 149, 249")> _
<Description("The check box border color when the mouse is over the check box.")> _
Public Property CheckBoxHotBorderColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "0, 149, 249")> _
<Description("The check box border color when the check box is clicked.")> _
Public Property CheckBoxMouseDownBorderColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "179, 179, 179")> _
<Description("The check box border color when the check box is disabled.")> _
Public Property CheckBoxDisabledBorderColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "30, 30, 30")> _
<Description("The check box check-mark color in the normal state.")> _
Public Property CheckMarkNormalColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "30, 30, 30")> _
<Description("The check box check-mark color when the mouse is over the check box.")> _
Public Property CheckMarkHotColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "White")> _
<Description("The check box check-mark color when the check box is clicked.")> _
Public Property CheckMarkMouseDownColor As Color

    <Localizable(True)> _
<Category("Appearance")> _
<DefaultValue(GetType(Color), "179, 179, 179")> _
<Description("The check box check-mark color when the check box is disabled.")> _
Public Property CheckMarkDisabledColor As Color

#End Region

#Region " Variables "

    ''' <summary>
    ''' Color is a structure, so every private Color field in this class holds its own copy;
    ''' changing a public Appearance property does not by itself change any of these fields.
    ''' </summary>
    Private baseBackColor As Color

    Private pendingRedraw As Boolean

    Private headerNormalColor As Color

    Private headerHotColor As Color

    Private headerPressedColor As Color

    Private headerBorderColor As Color

    Private headerTextColor As Color

    Private sortArrowColor As Color

    Private groupTextColor As Color

    Private groupHotColor As Color

    Private groupLineColor As Color

    Private groupLineHotColor As Color

    Private groupGlyphColor As Color

    Private groupGlyphHotColor As Color

    Private selectedBackColor As Color

    Private selectedBorderColor As Color

    Private hotBackColor As Color

    Private hotBorderColor As Color

    Private inactiveSelectedBackColor As Color

    Private inactiveSelectedBorderColor As Color

    ''' <summary>
    ''' ReadOnly lets this Font reference be assigned only in an initializer or constructor, and
    ''' Font's properties are read-only, so this font stays the same for the instance's
    ''' lifetime.
    ''' </summary>
    Private ReadOnly headerFont As Font

    Private disabledForeColor As Color

    ''' <summary>
    ''' HotItemStyle is ObjectListView's decoration type describing how the hot-tracked row
    ''' looks; ReadOnly fixes only the reference, and its settable properties can still change.
    ''' </summary>
    Private ReadOnly hotStyle As HotItemStyle

    ''' <summary>
    ''' ReadOnly keeps the same Pen object for the whole instance, but its Color and Width
    ''' remain settable. Pen holds a GDI+ handle and implements IDisposable.
    ''' </summary>
    Private ReadOnly borderPen As Pen

    ''' <summary>
    ''' As with the pen, the reference is fixed while SolidBrush.Color stays settable;
    ''' SolidBrush also implements IDisposable.
    ''' </summary>
    Private ReadOnly backBrush As SolidBrush

#End Region

#End Region

#Region " Inner Settings "

    ''' <summary>
    ''' The alpha fields in this region are plain Integers like the public opacity properties,
    ''' and Color.FromArgb accepts only 0 through 255 for an alpha argument.
    ''' </summary>
    Private groupHotFill As Color

    Private groupHotAlpha As Integer

    Private groupSeparatorLine As Color

    Private selectedFill As Color

    Private selectedAlpha As Integer

    Private selectedBorder As Color

    Private treeLine As Color

    Private checkBoxBack As Color

    Private checkBoxBorder As Color

    Private hotFill As Color

    Private hotAlpha As Integer

    Private hotBorder As Color

    Private unfocusedFill As Color

    Private unfocusedAlpha As Integer

    Private unfocusedBorder As Color

    Private checkMarkColor As Color

    Private separatorWidth As Integer

    Private headerFore As Color

    Private headerBorder As Color

    Private headerPressed As Boolean

#End Region

#Region " Renderer "

    ''' <summary>
    ''' Nested private renderer built on ObjectListView's BaseRenderer, the base type for
    ''' owner-drawn cells. As a nested class it can read the outer control's private fields
    ''' through a reference to a control instance.
    ''' </summary>
    Private Class CustomRenderer
        Inherits BaseRenderer

        ''' <summary>
        ''' A ReadOnly auto-property can be assigned only in this class's constructor or
        ''' initializer, so its value is fixed for each renderer instance.
        ''' </summary>
        Private ReadOnly Property UseCustomDrawing As Boolean

    End Class

#End Region

End Class
