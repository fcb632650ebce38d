' Actions that the program's windows share.
Namespace Global.SelneTo.GameBooster.Common

    Public Module CommonMethods

        ''' <summary>
        ''' Starts the program anew with the arguments it was given, then ends this process.
        ''' </summary>
        Public Sub RestartApp()
            Dim arguments = Environment.GetCommandLineArgs().Skip(1).Select(Function(a) """" & a & """")
            Process.Start(Application.ExecutablePath, String.Join(" ", arguments))
            Environment.Exit(0)
        End Sub

    End Module

End Namespace
