''' <summary>
''' Tests a graph file's round trip and its failures. TwoLogGraph builds a two-datalog graph,
''' SaveFile writes it, and FormGraph or New Graph reads it back. Bad or missing files must come
''' back as FileLoadException carrying the program's Danish message, and ExportDatalogFiles must
''' write each datalog's readings as semicolon-separated lines. All files go under the shared
''' settings fixture's folder, and the xUnit "Settings" collection keeps these tests from running
''' alongside the other classes in that collection.
''' </summary>
<Collection("Settings")>
Public Class GraphFileTests
    Private ReadOnly objSettings As SettingsFixture

    Public Sub New(ByVal settings As SettingsFixture)
        objSettings = settings
    End Sub

    ''' <summary>
    ''' A graph of Nord (60 and 70 dB) and Syd (70 and 72 dB) with its series built.
    ''' </summary>
    Private Shared Function TwoLogGraph() As Graph
        ' The raw strings given to LoadValues come out as the dB values the summary names; the
        ' round-trip test asserts Syd's 70 and 72.
        Dim graph As New Graph
        Dim nord As New DataLog("Nord", New Date(2026, 3, 2, 10, 50, 0), New Date(2026, 3, 2, 10, 55, 0), 70)
        nord.LoadValues(New String() {"6", "56"})
        Dim syd As New DataLog("Syd", New Date(2026, 3, 2, 10, 50, 0), New Date(2026, 3, 2, 10, 55, 0), 70)
        syd.LoadValues(New String() {"56", "100"})
        graph.AddDataLog(nord)
        graph.AddDataLog(syd)
        graph.Name = "Nord"
        ' The selection is filled by hand, and only the first built series is selected, so the
        ' saved file must keep a selection smaller than SerieList.
        graph.SelectedFiles.AddRange(New String() {"Nord.sld", "Syd.sld"})
        graph.BuildSeries()
        graph.SelectedSeries.Add(graph.SerieList(0))
        Return graph
    End Function

    <Fact>
    Public Sub SavedGraphOpensWithAllItHeld()
        Dim graph As Graph = TwoLogGraph()
        graph.CompareDays = True
        graph.DisplayLevel = Graph.ZoomLevel.Hours
        graph.DisplayType = Graph.GraphType.BackgroundGraph
        graph.GraphFilter.FullDaySet = True
        ' getString later renders these filters as weekday number;start hour;end hour: 1;8;17 for
        ' Monday from 8 to 17 and 0;0;0 for Sunday's midnight pair.
        graph.GraphFilter.Filter.Add(New Filter(New Date(1, 1, 1, 8, 0, 0), New Date(1, 1, 1, 17, 0, 0), DayOfWeek.Monday))
        graph.GraphFilter.Filter.Add(New Filter(New Date(1, 1, 1, 0, 0, 0), New Date(1, 1, 1, 0, 0, 0), DayOfWeek.Sunday))
        Dim file As String = Path.Combine(objSettings.Folder, "Graph", "Nord.slg")
        graph.SaveFile(file)

        ' Opening through FormGraph, not Graph alone, also checks that the window title carries
        ' the path and that the chart gets one series per datalog.
        Dim window As New FormGraph(file)
        window.Show()
        Dim opened As Graph = window.Graph
        Assert.Equal(file, opened.FileName)
        Assert.Contains(file, window.Text)
        Assert.Equal("Nord", opened.Name)
        Assert.Equal(Graph.ZoomLevel.Hours, opened.DisplayLevel)
        Assert.Equal(Graph.GraphType.BackgroundGraph, opened.DisplayType)
        Assert.Equal(New Boolean() {False, False, True, False}, New Boolean() {opened.CompareMinutes, opened.CompareHours, opened.CompareDays, opened.CompareWeeks})
        Assert.Equal(graph.SelectedFiles.ToArray(), opened.SelectedFiles.ToArray())
        Assert.Equal(graph.SelectedSeries.ToArray(), opened.SelectedSeries.ToArray())
        Assert.Equal(graph.SerieList, opened.SerieList)
        Assert.Equal(New String() {"Nord", "Syd"}, opened.DatalogFiles.Cast(Of DataLog)().Select(Function(d) d.Area).ToArray())
        Dim syd As DataLog = opened.DatalogFiles(1)
        Assert.Equal(New Date(2026, 3, 2, 10, 50, 0), syd.StartPeriod)
        Assert.Equal(New Date(2026, 3, 2, 10, 55, 0), syd.EndPeriod)
        Assert.Equal(70, syd.Reference)
        Assert.Equal(New Single() {70, 72}, syd.dBValueList)
        Assert.True(opened.GraphFilter.FullDaySet)
        Assert.Equal(New String() {"1;8;17", "0;0;0"}, opened.GraphFilter.Filter.Cast(Of Filter)().Select(Function(f) f.getString()).ToArray())
        Assert.Equal(2, window.ChartSound.Series.Count)
        ' Closing asks whether to save first: Cancel keeps the window open, No closes it.
        Drive(Of Form)(AddressOf window.MenuItemClose.PerformClick, Sub(box) box.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Cancel").PerformClick())
        Assert.False(window.IsDisposed)
        Drive(Of Form)(AddressOf window.MenuItemClose.PerformClick, Sub(box) box.Controls.OfType(Of Button)().Single(Function(b) b.Text = "No").PerformClick())
        Assert.True(window.IsDisposed)

        ' Without any weekday filter.
        graph.GraphFilter.Filter.Clear()
        ' Saving again after clearing checks that a graph without weekday filters reads back with
        ' an empty list rather than failing.
        graph.SaveFile(file)
        Assert.Empty(New Graph(file).GraphFilter.Filter)
    End Sub

    <Fact>
    Public Sub FilesThatAreNoGraphGiveTheProgramsOwnMessage()
        Dim folder As String = Path.Combine(objSettings.Folder, "Graph")
        Dim empty As String = Path.Combine(folder, "empty.slg")
        IO.File.WriteAllText(empty, "")
        Dim datalog As String = WriteDataLog(folder, "Andet", New Date(2026, 3, 2, 10, 55, 0), 70, "6", "56")
        ' toString's text serves as the whole file content, which the next files cut short.
        Dim whole As String = TwoLogGraph().toString()
        Dim cut As String = Path.Combine(folder, "cut.slg")
        ' Cut just before the series section, so the header and datalogs are whole but the
        ' [GraphSerie] part is gone.
        IO.File.WriteAllText(cut, whole.Substring(0, whole.IndexOf("[GraphSerie]")))
        ' Cut short after a datalog's area, before its dates.
        Dim cutInDataLog As String = Path.Combine(folder, "cutInDataLog.slg")
        Dim area As String = "[DataLog]" & vbCrLf & "Nord" & vbCrLf
        IO.File.WriteAllText(cutInDataLog, whole.Substring(0, whole.IndexOf(area) + area.Length))

        ' The empty file, a datalog file and both cut files all give the same wrong-format message
        ' naming the path. Only a missing path gets the separate not-found text.
        Assert.Equal("Fil: " & empty & " har et forkert format. Udpeg en anden måledata fil.", Assert.Throws(Of FileLoadException)(Function() New FormGraph(empty)).Message)
        Assert.Equal("Fil: " & datalog & " har et forkert format. Udpeg en anden måledata fil.", Assert.Throws(Of FileLoadException)(Function() New FormGraph(datalog)).Message)
        Assert.Equal("Fil: " & cut & " har et forkert format. Udpeg en anden måledata fil.", Assert.Throws(Of FileLoadException)(Function() New FormGraph(cut)).Message)
        Assert.Equal("Fil: " & cutInDataLog & " har et forkert format. Udpeg en anden måledata fil.", Assert.Throws(Of FileLoadException)(Function() New FormGraph(cutInDataLog)).Message)
        Assert.Equal("Fil: " & empty & ".none ikke fundet!", Assert.Throws(Of FileLoadException)(Function() New FormGraph(empty & ".none")).Message)
    End Sub

    <Fact>
    Public Sub ExportWritesEachDataLogsReadingsAsCsv()
        Dim file As String = Path.Combine(objSettings.Folder, "export.csv")
        TwoLogGraph().ExportDatalogFiles(file)
        ' Each datalog gets its own Time;dB(A) header, then one line per reading, five minutes
        ' apart from its start: Nord's 60 and 70 dB at 10:50 and 10:55, then Syd's 70 and 72.
        Assert.Equal(New String() {"Time;dB(A)", "02.03.2026 10:50;60", "02.03.2026 10:55;70", "Time;dB(A)", "02.03.2026 10:50;70", "02.03.2026 10:55;72"}, IO.File.ReadAllLines(file))
    End Sub

End Class
