''' <summary>
''' Opens the main window in Danish and checks its menus and startup help. It also drives the
''' startup help's check box, which writes the show-at-start setting as soon as it changes, and its
''' three step buttons, each of which must open a modal window that Drive finds and cancels.
''' </summary>
<Collection("Settings")>
Public Class StartTests

    <Fact>
    Public Sub MainWindowComesUpWithItsMenusAndTheStartupHelp()
        FormMain.SoundLog.RegLocale = "da-DK"
        FormMain.SoundLog.RegShowStartupHelp = True
        Dim main As New FormMain
        ' Load shows the splash for about three seconds, then the startup help.
        main.Show()
        ' Its windows, the startup help among them, are MDI children.
        Assert.True(main.IsMdiContainer)
        Assert.Equal(New String() {"&Filer", "&Vindue", "&Hjælp"}, main.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text).ToArray())
        Assert.Equal("&Hent måledata...", main.MenuItemLogData.Text)
        ' Exactly one startup help is open after the splash.
        Assert.Single(main.MdiChildren.OfType(Of FormStartup)())
        main.Close()
    End Sub

    <Fact>
    Public Sub StartupHelpStepsOpenTheirWindowsAndItsCheckBoxStoresTheSetting()
        FormMain.SoundLog.RegShowStartupHelp = True
        Dim main As New FormMain
        ' Built directly with the main window so its step buttons can be tested without the
        ' splash.
        Dim help As New FormStartup(main)
        help.Show()
        Assert.True(help.CheckBoxStartup.Checked)

        ' The setting follows the box at once, before any window closes.
        help.CheckBoxStartup.Checked = False
        Assert.False(FormMain.SoundLog.RegShowStartupHelp)
        help.CheckBoxStartup.Checked = True
        Assert.True(FormMain.SoundLog.RegShowStartupHelp)

        ' Each step opens its window modally; the window is found open and cancelled.
        Drive(Of FormLogWizard)(AddressOf help.ButtonStep1.PerformClick, Sub(w) w.ButtonCancel1.PerformClick())
        Drive(Of FormGraphWizard)(AddressOf help.ButtonStep2.PerformClick, Sub(w) w.ButtonCancel2.PerformClick())
        Drive(Of FormOption)(AddressOf help.ButtonStep3.PerformClick, Sub(w) w.ButtonCancel.PerformClick())
        help.Close()
    End Sub

End Class
