' Stand-in for the maker's SelneTo.FlatUI library, which no file of the project holds: each control
' is a plain subclass of the matching Windows Forms control, with only the members the files call.
Imports System.Drawing
Imports System.Windows.Forms

Namespace SelneTo.FlatUI

    Public Class FlatForm
        Inherits Form

        ''' <summary>
        ''' Takes the theme's main font for the form and its controls.
        ''' </summary>
        Public Sub ChangeVisualStyle(theme As Themes.IFlatControlTheme)
            If theme.MainFont IsNot Nothing Then Font = theme.MainFont
        End Sub
    End Class

    Public Class FlatAlert
        Inherits Form
    End Class

End Namespace

Namespace SelneTo.FlatUI.Themes

    Public Interface IFlatControlTheme
        ReadOnly Property MainFont As Font
    End Interface

    Public NotInheritable Class FlatThemeManager
        Private Shared _currentTheme As IFlatControlTheme

        Public Shared Function GetCurrentTheme() As IFlatControlTheme
            Return _currentTheme
        End Function
    End Class

End Namespace

Namespace SelneTo.FlatUI.Controls

    Public Enum ControlUIMode
        Light
        Dark
    End Enum

    Public Enum ControlTheme
        [Default]
        Custom
    End Enum

    Public Interface IFlatControl
    End Interface

    Public Class FlatButton
        Inherits Button
    End Class

    Public Class FlatLabel
        Inherits Label
    End Class

    Public Class FlatLinkLabel
        Inherits LinkLabel
    End Class

    Public Class FlatPanel
        Inherits Panel
    End Class

    Public Class FlatCheckBox
        Inherits CheckBox
    End Class

    Public Class FlatRadioButton
        Inherits RadioButton
    End Class

    Public Class FlatComboBox
        Inherits ComboBox
    End Class

    Public Class FlatTextBox
        Inherits TextBox
    End Class

    Public Class FlatListBox
        Inherits ListBox
    End Class

    Public Class FlatListView
        Inherits ListView
    End Class

    Public Class FlatTreeView
        Inherits TreeView
    End Class

    Public Class FlatPictureBox
        Inherits PictureBox
    End Class

    Public Class FlatImageButton
        Inherits Button
    End Class

    Public Class FlatToolStrip
        Inherits ToolStrip

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    Public Class FlatToolStripButton
        Inherits ToolStripButton
    End Class

    Public Class FlatToolTip
        Inherits ToolTip
    End Class

    Public Class FlatNumericUpDown
        Inherits NumericUpDown
    End Class

    Public Class FlatProgressBar
        Inherits ProgressBar
    End Class

    Public Class FlatProgressSpinner
        Inherits ProgressBar
    End Class

    Public Class FlatTracker
        Inherits TrackBar
    End Class

    Public Class FlatTabControl
        Inherits TabControl
    End Class

    Public Class FlatVerticalTabControl
        Inherits TabControl
    End Class

End Namespace

Namespace SelneTo.FlatUI.General

    Public Class MDIClientController
        Inherits System.ComponentModel.Component
    End Class

End Namespace
