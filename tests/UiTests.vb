Imports System.Reflection
Imports NUnit.Framework
Imports SelneTo.GameBooster.UI

''' <summary>
''' Runs the windows on the test thread, as the program's message loop would show them.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StartTests

    Private Shared Function FieldOf(owner As Object, name As String) As Object
        Return owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    <Test>
    Public Sub MainFormOpensWithTrayMenuAndClosesCleanly()
        Dim main As New MainForm()
        main.Show()
        Assert.That(FrmMain.Instance, [Is].SameAs(main))
        Assert.That(main.TrayIcon.ContextMenuStrip.Items.Count, [Is].GreaterThan(0))
        main.ExitMenuItem.PerformClick()
        Assert.That(main.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub ExceptionReportTogglesDetailsAndContinueShowsMainWindow()
        Dim main As New MainForm()
        Using report As New FrmExceptionReport("boom")
            report.Show()
            Assert.That(report.ExceptionTextBox.Text, [Is].EqualTo("boom"))
            report.DetailsCheckBox.Checked = True
            Assert.That(report.MainPanel.Visible, [Is].True)
            Assert.That(report.Height, [Is].EqualTo(report.BottomPanel.Bottom + 15))
            report.DetailsCheckBox.Checked = False
            Assert.That(report.Height, [Is].EqualTo(report.HeaderPanel.Height))
            report.SendButtonVisible = False
            Assert.That(report.SendButton.Visible, [Is].False)
            report.ContinueButton.PerformClick()
            Assert.That(main.Visible, [Is].True)
            Assert.That(report.IsDisposed, [Is].True)
        End Using
        main.Close()
    End Sub

    <Test>
    Public Sub GameModeConfigOpensFromTrayMenuWithMachineDetails()
        Dim main As New MainForm()
        main.GameModeConfigMenuItem.PerformClick()
        Dim config = DirectCast(FieldOf(main, "mGameModeConfiguration"), FrmGameModeConfig)
        Assert.That(config.Visible, [Is].True)
        Dim lines = config.DebuggerLog.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        Assert.That(lines, [Is].EqualTo({"Edition: Free", "Operating System Version: " & Environment.OSVersion.Version.ToString(),
                                        "Installed Memory Size (GB): " & (My.Computer.Info.TotalPhysicalMemory / 1024 ^ 3).ToString()}))
        config.Close()
        main.Close()
    End Sub

End Class
