<Collection("Settings")>
Public Class OptionsTests
    Private ReadOnly objSettings As SettingsFixture

    Public Sub New(ByVal settings As SettingsFixture)
        objSettings = settings
    End Sub

    <Fact>
    Public Sub OptionsOkStoresTheSettingsCancelKeepsThemAndTheMainWindowTakesTheLanguage()
        ' With the Danish locale stored, the locale combo must show its display text "Dansk
        ' (da-DK)".
        FormMain.SoundLog.RegLocale = "da-DK"
        Dim main As New FormMain
        ' Remembered so the test can show that Cancel discards the graph folder typed below.
        Dim graphs As String = FormMain.SoundLog.RegGraphPath
        Drive(Of FormOption)(AddressOf main.MenuItemOptions.PerformClick,
            Sub(o)
                Assert.Equal(FormMain.SoundLog.RegDatalogPath, o.TextDatalogDir.Text)
                Assert.Equal("Dansk (da-DK)", o.ComboBoxLocale.Text)
                o.TextGraphDir.Text = objSettings.Folder
                o.ButtonCancel.PerformClick()
            End Sub)
        Assert.Equal(graphs, FormMain.SoundLog.RegGraphPath)

        Drive(Of FormOption)(AddressOf main.MenuItemOptions.PerformClick,
            Sub(o)
                o.TextGraphDir.Text = objSettings.Folder
                o.ComboBoxPort.Text = "3"
                o.ComboBoxLocale.Text = "English (en-US)"
                o.CheckBoxFullWeek.Checked = True
                ' The second weekday's hour boxes are enabled only while its check box is ticked.
                Assert.False(o.NumericUpDownFrom2.Enabled)
                o.CheckBox2.Checked = True
                Assert.True(o.NumericUpDownFrom2.Enabled)
                o.NumericUpDownFrom2.Value = 9
                o.NumericUpDownTo2.Value = 18
                ' The end hour cannot fall below the start hour.
                o.NumericUpDownFrom2.Value = 20
                ' NumericUpDown values are Decimal, hence 20D. Raising the start to 20 dragged the
                ' end from 18 up to 20.
                Assert.Equal(20D, o.NumericUpDownTo2.Value)
                ' Lowering the start again leaves the end at 20, so the stored filter covers 9 to
                ' 20.
                o.NumericUpDownFrom2.Value = 9
                o.ButtonOk.PerformClick()
            End Sub)
        Assert.Equal(objSettings.Folder, FormMain.SoundLog.RegGraphPath)
        Assert.Equal(3S, FormMain.SoundLog.RegComPort)
        Assert.Equal("en-US", FormMain.SoundLog.RegLocale)
        Assert.True(FormMain.SoundLog.RegFullWeekFilter)
        Assert.Equal("&File", main.MenuFile.Text)
        ' The next graph starts from the new default filters.
        Dim filter As GraphFilter = New Graph().GraphFilter
        Assert.True(filter.FullWeekSet)
        ' Day 2 from hour 9 to hour 20, matching the day;from;to form seen in the hours filter
        ' test.
        Assert.Equal(New String() {"2;9;20"}, filter.Filter.Cast(Of Filter)().Select(Function(f) f.getString()).ToArray())
        FormMain.SoundLog.RegLocale = "da-DK"
        FormMain.SoundLog.RegFullWeekFilter = False
        FormMain.SoundLog.RegHoursFilter = New ArrayList
    End Sub

    <Fact>
    Public Sub MainWindowAndItsWindowsTakeTheLanguageOfTheSetting()
        ' Off, so that Show does not open the help by itself and the test controls both openings.
        FormMain.SoundLog.RegShowStartupHelp = False
        Dim main As New FormMain
        main.Show()
        ' A window closed before the change stays behind.
        main.showStartupHelp()
        main.MdiChildren.OfType(Of FormStartup)().Single().Close()
        main.showStartupHelp()
        ' The help reopened after the close, which is the one whose title should follow each
        ' locale.
        Dim help As FormStartup = main.MdiChildren.OfType(Of FormStartup)().Single()
        TwoDataLogs(objSettings.Folder)
        Dim graph As FormGraph = NewGraph(main, False)
        Application.DoEvents()
        ' Each row gives a locale, the File menu text and the help window title. Danish comes last
        ' and so restores the default.
        For Each language As String() In New String()() {New String() {"sv-SE", "&Arkiv", "Kom igång"}, New String() {"de-DE", "&Datei", "Erste Schritte"}, New String() {"en-US", "&File", "Getting started"}, New String() {"da-DK", "&Filer", "Kom godt i gang"}}
            FormMain.SoundLog.RegLocale = language(0)
            ' Only InitText reapplies the texts; setting the locale alone changes nothing on
            ' screen.
            main.InitText()
            Assert.Equal(language(1), main.MenuFile.Text)
            Assert.Equal(language(2), help.Text)
            ' The menu bar that the main window shows while the graph window is active.
            Assert.Equal(New String() {language(1), graph.MenuItem4.Text}, graph.MergedMenu.MenuItems.Cast(Of MenuItem)().Take(2).Select(Function(m) m.Text))
        Next
        main.Close()
    End Sub

    <Fact>
    Public Sub HoursFilterSettingKeepsItsWeekdaysAndHours()
        Dim filters As New ArrayList
        ' Only the hours and the weekday count. Monday is weekday 1, which gives "1;8;17", and
        ' Sunday is 0.
        filters.Add(New Filter(New Date(1, 1, 1, 8, 0, 0), New Date(1, 1, 1, 17, 0, 0), DayOfWeek.Monday))
        filters.Add(New Filter(New Date(1, 1, 1, 0, 0, 0), New Date(1, 1, 1, 23, 0, 0), DayOfWeek.Sunday))
        FormMain.SoundLog.RegHoursFilter = filters
        Assert.Equal(New String() {"1;8;17", "0;0;23"}, FormMain.SoundLog.RegHoursFilter.Cast(Of Filter)().Select(Function(f) f.getString()).ToArray())
        ' Storing the shorter list again must replace the stored filters, not add to them.
        filters.RemoveAt(0)
        FormMain.SoundLog.RegHoursFilter = filters
        Assert.Equal(New String() {"0;0;23"}, FormMain.SoundLog.RegHoursFilter.Cast(Of Filter)().Select(Function(f) f.getString()).ToArray())
        FormMain.SoundLog.RegHoursFilter = New ArrayList
    End Sub

    <Fact>
    Public Sub HelpOpensTheManualOfTheLanguageAndTheUpdatesPageThroughTheDesktop()
        ' A desktop opener that notes what it is asked to open.
        Dim opened As String = Path.Combine(objSettings.Folder, "opened.txt")
        Dim bin As String = Path.Combine(objSettings.Folder, "bin")
        Directory.CreateDirectory(bin)
        ' The script appends its first argument, the path or address it was asked to open, to a
        ' file.
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> " & opened & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        ' Put ahead of the rest of PATH so this script is found before any real opener.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))

        Dim main As New FormMain
        For Each culture As String In New String() {"da-DK", "en-US", "sv-SE", "de-DE"}
            FormMain.SoundLog.RegLocale = culture
            main.MenuItemHelp.PerformClick()
        Next
        main.MenuItemUpdates.PerformClick()
        FormMain.SoundLog.RegLocale = "da-DK"
        Dim deadline As Date = Now.AddSeconds(10)
        ' Four manuals and one updates page make five lines, waited for up to ten seconds.
        Do Until File.Exists(opened) AndAlso File.ReadAllLines(opened).Length = 5 OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        ' The openers run side by side, so they may note their files in any order.
        Dim lines() As String = File.ReadAllLines(opened)
        Assert.Equal(5, lines.Length)
        Dim manuals() As String = lines.Where(Function(line) Not line.StartsWith("http://")).OrderBy(Function(line) line).ToArray()
        Assert.Equal({"manual.da-DK.pdf", "manual.de-DE.pdf", "manual.en-US.pdf", "manual.sv-SE.pdf"}, manuals.Select(Function(manual) Path.GetFileName(manual)))
        For Each manual As String In manuals
            Assert.True(File.Exists(manual), manual)
        Next

        main.Show()
        ' Exit must close the main window fully, leaving it disposed.
        main.MenuItemExit.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

End Class
