' Smoke tests for the program's windows. Each test builds a window, clicks menu items or buttons
' through PerformClick, checks what opens and closes it again. FieldOf reads private fields by
' reflection. ShowModal reaches a modal dialog from a timer, because ShowDialog does not return
' until the dialog closes, while AssertOpens checks a modeless window. The tests touch shared
' state (FrmMain.Instance, AppState._licenseInfo and AppState._logAlert) and close their windows
' before ending.
Imports System.Reflection
Imports NUnit.Framework
Imports SelneTo.GameBooster.UI

''' <summary>
''' Runs the windows on the test thread, as the program's message loop would show them.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StartTests

    ''' <summary>
    ''' MainFont is left Nothing here, so a report built with this theme must still open and show
    ''' its details without a font from the theme.
    ''' </summary>
    Private NotInheritable Class ThemeWithoutFont
        Implements SelneTo.FlatUI.Themes.IFlatControlTheme
        Public ReadOnly Property MainFont As Drawing.Font Implements SelneTo.FlatUI.Themes.IFlatControlTheme.MainFont
    End Class

    Private Shared Function FieldOf(owner As Object, name As String) As Object
        ' GetField with NonPublic Or Instance finds only private fields declared on the runtime
        ' type itself, not those of a base class. An unknown name gives Nothing, and GetValue on
        ' it then throws NullReferenceException.
        Return owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    ''' <summary>
    ''' Runs open, which shows a modal dialog of type T; once T is open, inspect sees it and it is closed.
    ''' </summary>
    Private Shared Sub ShowModal(Of T As Form)(open As Action, inspect As Action(Of T))
        Dim seen As Boolean
        Using tick As New Timer With {.Interval = 50}
            ' The Windows Forms timer ticks on this thread inside the message loop that ShowDialog
            ' runs, so inspect executes while open is still blocked.
            AddHandler tick.Tick, Sub()
                                      Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                      ' A form can be in OpenForms before it is shown, so ticks
                                      ' wait until it is also Visible.
                                      If dialog Is Nothing OrElse Not dialog.Visible Then Return
                                      ' The timer stops before inspect runs, so a slow inspect is
                                      ' not entered again by the next tick.
                                      tick.Stop()
                                      seen = True
                                      Try
                                          inspect(dialog)
                                      Finally
                                          ' Closing in Finally ends ShowDialog even when an assert
                                          ' inside inspect fails, otherwise open would never
                                          ' return and the test would hang.
                                          dialog.Close()
                                      End Try
                                  End Sub
            tick.Start()
            open()
        End Using
        ' If open returned without a visible T ever appearing, seen stays False and the test fails
        ' here.
        Assert.That(seen, [Is].True)
    End Sub

    <Test>
    Public Sub MainFormOpensWithTrayMenuAndClosesCleanly()
        Dim main As New MainForm()
        main.Show()
        ' The FrmMain constructor stores each new instance in Instance, so the form just built
        ' must be the one recorded.
        Assert.That(FrmMain.Instance, [Is].SameAs(main))
        Assert.That(main.TrayIcon.ContextMenuStrip.Items.Count, [Is].GreaterThan(0))
        ' The exit item is expected to dispose the main window, not merely hide it.
        main.ExitMenuItem.PerformClick()
        Assert.That(main.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub ExceptionReportTogglesDetailsAndContinueShowsMainWindow()
        ' The main window is built but not shown, so Continue on the report is what must make it
        ' visible.
        Dim main As New MainForm()
        Using report As New FrmExceptionReport("boom")
            report.Show()
            Assert.That(report.ExceptionTextBox.Text, [Is].EqualTo("boom"))
            report.DetailsCheckBox.Checked = True
            Assert.That(report.MainPanel.Visible, [Is].True)
            ' With details shown, the report must be 15 pixels taller than the bottom of
            ' BottomPanel. With them hidden, it shrinks to HeaderPanel's height.
            Assert.That(report.Height, [Is].EqualTo(report.BottomPanel.Bottom + 15))
            report.DetailsCheckBox.Checked = False
            Assert.That(report.Height, [Is].EqualTo(report.HeaderPanel.Height))
            report.SendButtonVisible = False
            Assert.That(report.SendButton.Visible, [Is].False)
            ' Continue is expected to dispose the report itself. The Using block then disposes it
            ' a second time.
            report.ContinueButton.PerformClick()
            Assert.That(main.Visible, [Is].True)
            Assert.That(report.IsDisposed, [Is].True)
        End Using
        Using themed As New FrmExceptionReport("boom", New ThemeWithoutFont())
            themed.Show()
            themed.DetailsCheckBox.Checked = True
            Assert.That(themed.MainPanel.Visible, [Is].True)
            themed.Close()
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
        ' The log must hold exactly these three lines. The memory line divides bytes by 1024 ^ 3,
        ' which is a Double, so 8589934592 bytes gives 8 and 12884901888 gives 12, written with
        ' Double.ToString.
        Assert.That(lines, [Is].EqualTo({"Edition: Free", "Operating System Version: " & Environment.OSVersion.Version.ToString(),
                                        "Installed Memory Size (GB): " & (My.Computer.Info.TotalPhysicalMemory / 1024 ^ 3).ToString()}))
        config.Close()
        main.Close()
    End Sub

    <Test>
    Public Sub GameModeEditorOpensFromConfigMenuForTheChosenList()
        ' The edition, Windows version 10.0 and memory size 8 are passed in directly, so the
        ' result does not depend on the machine.
        Using config As New FrmGameModeConfig(SelneTo.GameBooster.Core.SharedPreferences.EditionType.Free, New Version(10, 0), 8)
            config.Show()
            ShowModal(Of FrmGameModeEditor)(Sub() config.MnuItmEditSrvcs.PerformClick(),
                                             Sub(editor) Assert.That(editor.DebuggerLog, [Is].EqualTo("Game Mode: Edit Services" & Environment.NewLine)))
        End Using
    End Sub

    <Test>
    Public Sub GameModeEditorStartsWorkerWithNamesAndOkNeedsValidChildren()
        Dim names As New Dictionary(Of String, String) From {{"svc", "Service"}}
        Using editor As New FrmGameModeEditor("Mode", names)
            Dim given As Object = Nothing
            ' Both handlers are attached before Show, because the worker is expected to start as
            ' the editor opens. DoWork runs on a pool thread, so given is set from there.
            AddHandler editor.ComponentsWorker.DoWork, Sub(sender, e) given = e.Argument
            Dim valid As Boolean
            ' While valid is False, the combo box cancels its validation, so OK must leave
            ' DialogResult at None. After valid is set, the same click must give OK.
            AddHandler editor.ComponentsComboBox.Validating, Sub(sender, e) e.Cancel = Not valid
            editor.Show()
            Dim waited = Stopwatch.StartNew()
            ' Pumping messages for up to 5 seconds lets the editor start the worker. If it never
            ' starts, given stays Nothing and the next assert fails.
            While given Is Nothing AndAlso waited.ElapsedMilliseconds < 5000
                Application.DoEvents()
            End While
            Assert.That(given, [Is].SameAs(names))
            editor.OkButton.PerformClick()
            Assert.That(editor.DialogResult, [Is].EqualTo(DialogResult.None))
            valid = True
            editor.OkButton.PerformClick()
            Assert.That(editor.DialogResult, [Is].EqualTo(DialogResult.OK))
        End Using
    End Sub

    <Test>
    Public Sub UpdateCheckOpensFromTrayMenuWithEditionAndLicence()
        Dim main As New MainForm()
        ' The update dialog reads the shared licence from AppState, and it is reset to Nothing
        ' afterwards so that later tests do not see it.
        AppState._licenseInfo = New SelneTo.GameBooster.Core.LicensingHelper.LicenseInfo()
        ShowModal(Of FrmUpdateCheck)(Sub() main.CheckUpdatesMenuItem.PerformClick(),
                                     Sub(dialog)
                                         Assert.That(FieldOf(dialog, "SelectedEdition"), [Is].EqualTo(SelneTo.GameBooster.Core.SharedPreferences.EditionType.Free))
                                         Assert.That(FieldOf(dialog, "LicenseInfo"), [Is].SameAs(AppState._licenseInfo))
                                         Assert.That(dialog.BtnAction.Visible, [Is].True)
                                     End Sub)
        AppState._licenseInfo = Nothing
        main.Close()
    End Sub

    <Test>
    Public Sub LiveOptimizeLogOpensFromTrayMenuAndOpensAnewAfterClosing()
        Dim main As New MainForm()
        main.LiveOptimizeLogMenuItem.PerformClick()
        ' _logAlert is expected to hold the live log window. After that window is closed and
        ' disposed, a second click must create a new window instead of reusing the disposed one.
        Dim first = AppState._logAlert
        Assert.That(first.Visible, [Is].True)
        first.Close()
        Assert.That(first.IsDisposed, [Is].True)
        main.LiveOptimizeLogMenuItem.PerformClick()
        Assert.That(AppState._logAlert, [Is].Not.SameAs(first))
        Assert.That(AppState._logAlert.Visible, [Is].True)
        AppState._logAlert.Close()
        main.Close()
    End Sub

    <Test>
    Public Sub AlertsOpenWithTheirDesignersControls()
        ' Each alert is shown and must hold controls from its designer. The form's Name labels a
        ' failing assert, and Using disposes each alert before the next.
        For Each alert As Form In {New AlarmDialog(), New StartedAlert(), New OptimizeAlert(), New OptimizerAlertForm()}
            Using alert
                alert.Show()
                Assert.That(alert.Controls.Count, [Is].GreaterThan(0), alert.Name)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Runs click and checks that it shows a window of type T, which is then closed.
    ''' </summary>
    Private Shared Sub AssertOpens(Of T As Form)(click As Action)
        click()
        ' Single fails if no window of T is open or more than one is, so every earlier window of
        ' that type must already be closed.
        Dim window = Application.OpenForms.OfType(Of T)().Single()
        ' The window's type name labels a failing assert.
        Assert.That(window.Visible AndAlso window.Controls.Count > 0, [Is].True, GetType(T).Name)
        window.Close()
    End Sub

    <Test>
    Public Sub GameBoosterWindowOpensFromTrayWithThemeAndOpensEachWindow()
        Dim main As New MainForm()
        AssertOpens(Of SelneTo.GameBooster.GameLibraryForm)(AddressOf main.MyGamesMenuItem.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.PerfMonForm)(AddressOf main.SysMonitorMenuItem.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.SettingsForm)(AddressOf main.SettingsMenuItem.PerformClick)
        ' This item opens the SelneTo.GameBooster MainForm, a different type from the UI MainForm
        ' built above. Its private CurrentTheme is expected to be the light theme.
        main.GameBoosterMenuItem.PerformClick()
        Dim booster = Application.OpenForms.OfType(Of SelneTo.GameBooster.MainForm)().Single()
        Assert.That(FieldOf(booster, "CurrentTheme"), [Is].InstanceOf(Of ApplicationThemes.LightTheme)())
        AssertOpens(Of SelneTo.GameBooster.GameLibraryForm)(AddressOf booster.BtnMyGames.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.PerfMonForm)(AddressOf booster.ItmSysPerformance.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.SystemInfoForm)(AddressOf booster.ItmSysDiagnostics.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.SystemInfoForm)(AddressOf booster.BtnSysDiagnostics.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.TweaksForm)(AddressOf booster.ItmSysOptimizer.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.TweaksForm)(AddressOf booster.BtnSysOptimizer.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.SettingsForm)(AddressOf booster.ItmSettings.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.AboutForm)(AddressOf booster.ItmAbout.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.LicenseForm)(AddressOf booster.ItmActivate.PerformClick)
        AssertOpens(Of SelneTo.GameBooster.LicenseForm)(AddressOf booster.BtnFooterActivate.PerformClick)
        ' OnMainFormClose is expected to dispose the booster window.
        booster.OnMainFormClose()
        Assert.That(booster.IsDisposed, [Is].True)
        main.Close()
    End Sub

End Class
