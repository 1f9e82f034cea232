''' <summary>
''' Drives the log wizard against a meter simulated by a text file, then reloads the saved datalog
''' and checks its area, period, reference and decibel values. Meter must run before the wizard
''' opens, because it sets both the port setting and the file that the port reads. A second test
''' cancels a read that is still waiting for readings.
''' </summary>
<Collection("Settings")>
Public Class LogWizardTests
    Private ReadOnly objSettings As SettingsFixture

    Public Sub New(ByVal settings As SettingsFixture)
        objSettings = settings
    End Sub

    ''' <summary>
    ''' The meter on this COM port, which the settings name, sends these lines.
    ''' </summary>
    Private Sub Meter(ByVal port As Short, ByVal ParamArray lines() As String)
        Dim device As String = Path.Combine(objSettings.Folder, "com" & port & ".txt")
        File.WriteAllText(device, String.Join(vbCrLf, lines) & vbCrLf)
        ' The environment variable named after the port points that port at the file.
        Environment.SetEnvironmentVariable("MSCOMM_COM" & port, device)
        FormMain.SoundLog.RegComPort = port
    End Sub

    <Fact>
    Public Sub LogWizardReadsTheMeterAndSavesTheDataLog()
        ' The count, then one raw reading a line.
        Meter(1, "3", "6", "56", "100")
        Dim main As New FormMain
        Dim saved As String = Nothing

        Drive(Of FormLogWizard)(AddressOf main.loadData,
            Sub(w)
                w.ButtonLoad.PerformClick()
                ' The first line announced three readings, so the bar stops at 3 and loading
                ' cannot be started again.
                Assert.Equal(3, w.ProgressBarLoaded.Value)
                Assert.True(w.ButtonNext1.Enabled)
                Assert.False(w.ButtonLoad.Enabled)
                w.ButtonNext1.PerformClick()
                w.TexTArea.Text = "Vej"
                w.DateTimePickerDay.Value = New Date(2026, 3, 2)
                ' Snaps down to the five-minute step, since the proposed end lies later.
                w.DateTimePickerHour.Value = New Date(2026, 3, 2, 10, 7, 0)
                Assert.Equal(New Date(2026, 3, 2, 10, 5, 0), w.DateTimePickerHour.Value)
                w.ComboBoxReference.SelectedItem = "70"
                w.ButtonNext2.PerformClick()
                saved = w.TextFileName.Text
                ' The name joins the area, the day as 2026_03_02 and the hour 10.
                Assert.Equal(FormMain.SoundLog.RegDatalogPath & "\Vej2026_03_02_10.sld", saved)
                w.TextFileName.Text = ""
                Assert.False(w.ButtonFinish.Enabled)
                w.TextFileName.Text = saved
                w.ButtonFinish.PerformClick()
            End Sub)

        Dim log As New DataLog
        log.LoadFile(saved)
        Assert.Equal("Vej", log.Area)
        Assert.Equal(New Date(2026, 3, 2, 10, 5, 0), log.EndPeriod)
        ' Three readings five minutes apart end at 10:05, so the period starts 10 minutes earlier,
        ' at 9:55.
        Assert.Equal(New Date(2026, 3, 2, 9, 55, 0), log.StartPeriod)
        Assert.Equal(70, log.Reference)
        Assert.Equal(New Single() {60, 70, 72}, log.dBValueList)
    End Sub

    <Fact>
    Public Sub CancelStopsAReadThatWaitsForTheMeter()
        ' The meter announces five readings and sends two.
        Meter(2, "5", "6", "56")
        Dim main As New FormMain
        Dim started As Date = Now
        Drive(Of FormLogWizard)(AddressOf main.loadData,
            Sub(w)
                Dim cancel As New Timer With {.Interval = 100}
                AddHandler cancel.Tick, Sub()
                                            ' Polls every 100 ms until two readings have arrived
                                            ' or three seconds have passed. The load click below
                                            ' blocks while it waits, so only this timer can press
                                            ' Cancel.
                                            If w.ProgressBarLoaded.Value < 2 AndAlso (Now - started).TotalSeconds < 3 Then Return
                                            cancel.Stop()
                                            Assert.Equal(2, w.ProgressBarLoaded.Value)
                                            w.ButtonCancel1.PerformClick()
                                        End Sub
                cancel.Start()
                w.ButtonLoad.PerformClick()
                Assert.False(w.comDevice.PortOpen)
            End Sub)
        ' The read must not keep waiting for the three readings that are never sent.
        Assert.True((Now - started).TotalSeconds < 5)
        ' The port setting is shared by every test in the collection, so it goes back to port 1.
        FormMain.SoundLog.RegComPort = 1
    End Sub

    <Fact>
    Public Sub DecibelValuesFollowTheChosenReference()
        Dim log As New DataLog
        log.LoadValues(New String() {"100", "3162"})
        log.setReference("90")
        ' Lowering the reference by 20, from 90 to 70, lowers each value by 20: 92 to 72 and 107
        ' to 87.
        Assert.Equal(New Single() {92, 107}, log.dBValueList)
        log.setReference("70")
        Assert.Equal(New Single() {72, 87}, log.dBValueList)
    End Sub

End Class
