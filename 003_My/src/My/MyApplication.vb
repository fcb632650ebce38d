Imports Microsoft.VisualBasic.ApplicationServices

Imports SelneTo.GameBooster.UI

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Shows the crash report for an exception that nothing handled; the report decides
        ''' whether the program restarts, goes on or ends.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = False
            Using report As New FrmExceptionReport(e.Exception.ToString())
                report.ShowDialog()
            End Using
        End Sub

    End Class

End Namespace
