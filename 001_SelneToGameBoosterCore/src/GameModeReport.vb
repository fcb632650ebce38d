' Collects the outcome of a game mode run: one Boolean per optimization (power plan, screen
' colours, Windows features and each visual effect), a count of optimized visual effects, the
' memory figure, and lists of the optimized processes, services and scheduled tasks. All members
' are public writable fields, so the game mode classes fill them in directly. GameModeObjectInfo
' is a read-only value holding one item's name, description, path and memory size.
Public Class GameModeReport

#Region " PUBLIC FIELDS "

    ''' <summary>
    ''' Indicates whether high-performance power plan has been applied.
    ''' </summary>
    Public IsGameBoosterPowerPlanApplied As Boolean

    ''' <summary>
    ''' Specifies whether the color settings have been optimized.
    ''' </summary>
    Public IsScreenColorsOptimized As Boolean

    ''' <summary>
    ''' Gets or sets a Boolean value that specifies whether Windows Defender has been optimized.
    ''' </summary>
    Public IsWinDefenderOptimized As Boolean

    ''' <summary>
    ''' Feature flags such as this one default to False, so an optimization that never ran reads
    ''' the same as one that was skipped.
    ''' </summary>
    Public IsCortanaOptimized As Boolean

    Public IsAppsActivityOptimized As Boolean

    Public IsWinGameModeEnabled As Boolean

    Public IsWinUpdateOptimized As Boolean

    Public IsWinTelemetryOptimized As Boolean

    ''' <summary>
    ''' First of eleven visual-effect flags, running through IsWindowDragEffectOptimized.
    ''' </summary>
    Public IsFontSmoothingOptimized As Boolean

    Public IsWindowAnimationOptimized As Boolean

    Public IsComboBoxAnimationOptimized As Boolean

    Public IsCursorShadowOptimized As Boolean

    Public IsListBoxSmoothScrollOptimized As Boolean

    Public IsMenuAnimationOptimized As Boolean

    Public IsToolTipAnimationOptimized As Boolean

    Public IsUIEffectsOptimized As Boolean

    Public IsIconsDropShadowOptimized As Boolean

    Public IsClientAnimationsOptimized As Boolean

    Public IsWindowDragEffectOptimized As Boolean

    ''' <summary>
    ''' Stored separately from the eleven visual-effect flags, so it does not change by itself
    ''' when a flag is set.
    ''' </summary>
    Public OptimizedVFXCount As Integer

    ''' <summary>
    ''' Specifies the RAM size of optimized processes and services.
    ''' </summary>
    Public MemoryOptimized As Double

    ''' <summary>
    ''' These lists have no initializer and start as Nothing; a list must be created before any
    ''' item can be added to it.
    ''' </summary>
    Public OptimizedPrcsList As List(Of GameModeObjectInfo)

    Public OptimizedSvcsList As List(Of GameModeObjectInfo)

    Public OptimizedSchTasksList As List(Of GameModeObjectInfo)

#End Region

#Region " NESTED STRUCTURES "

    ''' <summary>
    ''' Represents information about a process or service to optimize.
    ''' </summary>
    Public Structure GameModeObjectInfo

        ''' <summary>
        ''' Contains the name of the service or process.
        ''' </summary>
        Public ReadOnly Name As String

        ''' <summary>
        ''' Contains the description of the service or process.
        ''' </summary>
        Public ReadOnly Description As String

        ''' <summary>
        ''' Contains the path of the service or process.
        ''' </summary>
        Public ReadOnly Path As String

        ''' <summary>
        ''' Contains the working set of the current process or the memory size used by a service.
        ''' </summary>
        Public ReadOnly Value As Double

    End Structure

#End Region

End Class
