Imports System.Reflection
Imports Dundas.Charting.WinControl

<Collection("Settings")>
Public Class GraphTests
    Private ReadOnly objSettings As SettingsFixture

    Public Sub New(ByVal settings As SettingsFixture)
        objSettings = settings
    End Sub

    ''' <summary>
    ''' Gives one array per chart series, holding the first y value of each point, so tests compare
    ''' what the chart was bound to.
    ''' </summary>
    Private Shared Function Values(ByVal chart As Chart) As Double()()
        Return chart.Series.Select(Function(s) s.Points.Select(Function(p) p.YValues(0)).ToArray()).ToArray()
    End Function

    <Fact>
    Public Sub NewGraphBuildsTheSeriesThatTheGraphWindowCharts()
        Dim folder As String = TwoDataLogs(objSettings.Folder)
        Dim main As New FormMain
        main.Show()
        ' A checked file that does not load keeps the wizard at the files, to be built anew from there.
        File.WriteAllText(Path.Combine(folder, "Bad.sld"), "[DataLog]")
        Drive(Of FormGraphWizard)(AddressOf main.addGraph,
            Sub(w)
                w.CheckedListSelectedFiles.SetItemChecked(0, True)
                w.CheckedListSelectedFiles.SetItemChecked(1, True)
                ' Item 0 is the failing file. While it is checked, Next brings a message, closed
                ' here, and the wizard stays on the files tab; once it is unchecked, Next reaches
                ' the series tab with Nord's one series.
                Drive(Of Form)(AddressOf w.ButtonNext2.PerformClick, Sub(message) message.Close())
                Assert.Equal(2, w.TabControlWizard.SelectedIndex)
                w.CheckedListSelectedFiles.SetItemChecked(0, False)
                w.ButtonNext2.PerformClick()
                Assert.Equal(3, w.TabControlWizard.SelectedIndex)
                Assert.Single(w.CheckedListSelectedSeries.Items)
                w.ButtonCancel4.PerformClick()
            End Sub)
        File.Delete(Path.Combine(folder, "Bad.sld"))
        Dim window As FormGraph = NewGraph(main, False)
        Assert.Equal("Nord", window.Graph.Name)
        Assert.Equal(New Object() {"Nord.sld", "Syd.sld"}, window.Graph.SelectedFiles.ToArray())
        ' The new graph holds one weekday filter, day 2 (Tuesday) from hour 8 to 17, in
        ' getString's day;start;end form.
        Assert.Equal(New String() {"2;8;17"}, window.Graph.GraphFilter.Filter.Cast(Of Filter)().Select(Function(f) f.getString()).ToArray())
        Assert.Equal(Graph.ZoomLevel.Minutes, window.Graph.DisplayLevel)
        ' At minutes the chart holds the raw readings, one series per datalog.
        Assert.Equal(New Double()() {New Double() {60, 70}, New Double() {70, 72}}, Values(window.ChartSound))

        window.MenuItemShowHours.PerformClick()
        Assert.Equal(Graph.GraphType.AvgGraph, window.Graph.DisplayType)
        ' Hours average as in the serie tests: Syd's 70 and 72 dB give 71 (10·log10 of the mean
        ' power ≈ 71.1). The point's x is the OLE date of 10:00, as DataBindXY stores dates.
        Assert.Equal(New Double()() {New Double() {67}, New Double() {71}}, Values(window.ChartSound))
        Assert.Equal(New Date(2026, 3, 2, 10, 0, 0).ToOADate(), window.ChartSound.Series(0).Points(0).XValue)
        ' The Y axis runs from 50 to 100 dB as the graph window sets it.
        Assert.Equal(50, window.ChartSound.ChartAreas(0).AxisY.Minimum)
        Assert.Equal(100, window.ChartSound.ChartAreas(0).AxisY.Maximum)
        main.Close()
    End Sub

    <Fact>
    Public Sub SelectorAndMenusSwitchTheViewAndTheGraphSeriesMenuReopensTheWizard()
        TwoDataLogs(objSettings.Folder)
        Dim main As New FormMain
        main.Show()
        Dim window As FormGraph = NewGraph(main, False)
        Application.DoEvents()
        Dim selector As FormGraphSelector = main.MdiChildren.OfType(Of FormGraphSelector)().Single()

        ' Days, background, then compare: the series are built again.
        PressSelector(selector, selector.ToolBarButtonDayBack)
        ' One selector button sets both the day level and the background type.
        Assert.Equal(Graph.ZoomLevel.Days, window.Graph.DisplayLevel)
        Assert.Equal(Graph.GraphType.BackgroundGraph, window.Graph.DisplayType)
        Assert.True(window.MenuItemShowDays.Checked)
        ' The menu bar that the main window shows while the graph window is active follows too.
        Dim merged As MenuItem = window.MergedMenu.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = window.MenuItem4.Text)
        Assert.Equal(window.MenuItem4.MenuItems.Cast(Of MenuItem)().Select(Function(m) (m.Checked, m.Enabled)), merged.MenuItems.Cast(Of MenuItem)().Select(Function(m) (m.Checked, m.Enabled)))
        Assert.Equal(New Double()() {New Double() {60}, New Double() {70}}, Values(window.ChartSound))
        Dim built As Object = window.Graph.GraphSeries(0)
        ' OnButtonClick only raises the event, so the pushed state that a real click on the toggle
        ' would give is set first.
        selector.ToolBarButtonCompare.Pushed = True
        PressSelector(selector, selector.ToolBarButtonCompare)
        Assert.True(window.Graph.CompareHours AndAlso window.Graph.CompareDays AndAlso window.Graph.CompareWeeks)
        ' A different first series object shows the series were built again, 14 of them in all
        ' once comparing is on.
        Assert.NotSame(built, window.Graph.GraphSeries(0))
        Assert.Equal(2 * 2 * 3 + 2, window.Graph.SerieList.Length)

        window.MenuItemShowAvgGraph.PerformClick()
        Assert.Equal(New Double()() {New Double() {67}, New Double() {71}}, Values(window.ChartSound))

        ' The wizard opens at the graph's own folder, whatever folder the setting names now.
        FormMain.SoundLog.RegDatalogPath = Path.Combine(objSettings.Folder, "DataLog")
        Drive(Of FormGraphWizard)(AddressOf window.MenuItemGraphSeries.PerformClick,
            Sub(w)
                Assert.Equal(3, w.TabControlWizard.SelectedIndex)
                Assert.Equal(2, w.CheckedListSelectedFiles.CheckedItems.Count)
                Assert.Equal("Nord", w.TextBoxGraphName.Text)
                ' Unchecking the second series leaves only Nord's hour average, 67.
                w.CheckedListSelectedSeries.SetItemChecked(1, False)
                w.ButtonFinish.PerformClick()
            End Sub)
        Assert.Equal(New Double()() {New Double() {67}}, Values(window.ChartSound))
        ' It keeps the series chosen; a file's check changed at the files builds them anew.
        Drive(Of FormGraphWizard)(AddressOf window.MenuItemGraphSeries.PerformClick,
            Sub(w)
                Assert.Equal(New Boolean() {True, False}, Enumerable.Range(0, 2).Select(Function(i) w.CheckedListSelectedSeries.GetItemChecked(i)))
                w.ButtonPrev4.PerformClick()
                w.CheckedListSelectedFiles.SetItemChecked(0, False)
                ' Unchecking Nord's file and going on rebuilds the series list, leaving only Syd's
                ' series, whose hour average 71 the chart then shows.
                w.ButtonNext2.PerformClick()
                Assert.Single(w.CheckedListSelectedSeries.Items)
                w.ButtonFinish.PerformClick()
            End Sub)
        Assert.Equal(New Double()() {New Double() {71}}, Values(window.ChartSound))

        window.Close()
        ' Closing the graph window also closes its selector.
        Assert.Empty(main.MdiChildren.OfType(Of FormGraphSelector)())
        main.Close()
    End Sub

    Private Shared Sub PressSelector(ByVal selector As FormGraphSelector, ByVal button As ToolBarButton)
        ' Calls ToolBar's non-public OnButtonClick by reflection, which raises ButtonClick as a
        ' click on that button would.
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(selector.ToolBar1, New Object() {New ToolBarButtonClickEventArgs(button)})
    End Sub

End Class
