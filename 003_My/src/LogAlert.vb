Imports SelneTo.GameBooster.Core
Imports SelneTo.GameBooster.Core.SharedPreferences
Imports SelneTo.GameBooster.Events
Imports SelneTo.GameBooster.MonitorEngine.Events

Class LogAlert

#Region "Private Members"

    Private Shared ReadOnly SplitChars As Char()

#End Region

#Region "Constructors"

    Sub New()

        'Required by the Windows Form Designer
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler LanguageEngine.OnLanguageChanged, AddressOf InitLanguage

        If NativeHelper.CheckVistaOrLater Then
            NativeHelper.AddShieldSubButton(ProcessEndMenuItem, True)
            NativeHelper.AddShieldSubButton(ProcessEndTreeMenuItem, True)
        End If
    End Sub

#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' Redraws the window in the language now chosen.
    ''' </summary>
    Private Sub InitLanguage()
        Me.Refresh()
    End Sub

    Sub LogAlert_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) _
    Handles Me.FormClosed

        Dispose()

    End Sub

#End Region

End Class
