' Windows version checks and the UAC shield mark for commands that need administrator rights.
Friend Module NativeHelper

    ''' <summary>
    ''' True on Windows Vista (NT 6.0) or later, where UAC and its shield exist.
    ''' </summary>
    Public Function CheckVistaOrLater() As Boolean
        Return Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version.Major >= 6
    End Function

    ''' <summary>
    ''' Shows or removes the UAC shield on a menu item.
    ''' </summary>
    Public Sub AddShieldSubButton(item As ToolStripMenuItem, show As Boolean)
        item.Image = If(show, SystemIcons.Shield.ToBitmap(), Nothing)
    End Sub

End Module
