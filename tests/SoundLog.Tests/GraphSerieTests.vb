''' <summary>
''' Tests how GraphSerie turns five-minute readings into hour, day and week series and how filters
''' cut a series. It also tests how GraphFilter and GraphDate give offsets and chart intervals.
''' MinuteSerie builds a minute series by hand, Build sets the graph type and calls buildSeries with
''' a level and a split flag, and each test checks the dates and rounded dB values that result.
''' </summary>
<Collection("Settings")>
Public Class GraphSerieTests

    ''' <summary>
    ''' A minute series as the graph builds it from a datalog: readings every five minutes from start.
    ''' </summary>
    Private Shared Function MinuteSerie(ByVal start As Date, ByVal dB() As Single) As GraphSerie
        ' With readings five minutes apart, New Single(k) holds k+1 readings that end k*5 minutes
        ' after start; the tests below size their arrays this way.
        Dim serie As New GraphSerie(Graph.ZoomLevel.Minutes)
        serie.Name = "Vej"
        serie.reference = "70"
        serie.StartDate = start
        serie.ySerie = dB
        Return serie
    End Function

    Private Shared Function Build(ByVal serie As GraphSerie, ByVal type As Graph.GraphType, ByVal level As Graph.ZoomLevel, ByVal split As Boolean) As GraphSerie()
        serie.SerieType = type
        Return serie.buildSeries(level, split).Cast(Of GraphSerie)().ToArray()
    End Function

    <Fact>
    Public Sub HourDayAndWeekSeriesHoldTheAverageAndTheBackgroundOfTheirReadings()
        ' Monday 10:50 and 10:55 at 60 and 70 dB, 11:00 at 80 dB.
        Dim serie As GraphSerie = MinuteSerie(New Date(2026, 3, 2, 10, 50, 0), New Single() {60, 70, 80})

        Dim hours As GraphSerie = Build(serie, Graph.GraphType.AvgGraph, Graph.ZoomLevel.Hours, False).Single()
        Assert.Equal(New Date() {New Date(2026, 3, 2, 10, 0, 0), New Date(2026, 3, 2, 11, 0, 0)}, hours.xSerie)
        ' 67 for 60 and 70 dB is not the arithmetic 65. It equals 10·log10 of the mean of
        ' 10^(dB/10), that is 10·log10(5.5·10^6) ≈ 67.4, rounded. The lone 80 dB at 11:00 stays
        ' 80.
        Assert.Equal(New Single() {67, 80}, hours.ySerie)
        ' The background of each hour here is its lowest reading: 60 of 60 and 70.
        Assert.Equal(New Single() {60, 80}, Build(serie, Graph.GraphType.BackgroundGraph, Graph.ZoomLevel.Hours, False).Single().ySerie)

        Dim days As GraphSerie = Build(serie, Graph.GraphType.AvgGraph, Graph.ZoomLevel.Days, False).Single()
        Assert.Equal(New Date() {New Date(2026, 3, 2)}, days.xSerie)
        ' The day's 76 follows the same way from 60, 70 and 80: 10·log10(3.7·10^7) ≈ 75.7.
        Assert.Equal(New Single() {76}, days.ySerie)

        Dim weeks As GraphSerie = Build(serie, Graph.GraphType.BackgroundGraph, Graph.ZoomLevel.Weeks, False).Single()
        ' Weeks start on Monday, so Monday 2 March is both the day and the week, and the
        ' background of all three readings is 60.
        Assert.Equal(New Date() {New Date(2026, 3, 2)}, weeks.xSerie)
        Assert.Equal(New Single() {60}, weeks.ySerie)
    End Sub

    <Fact>
    Public Sub ComparingSplitsTheHoursIntoOneSeriesADay()
        ' Monday 23:50 and 23:55 at 60 and 70 dB, Tuesday 00:00 and 00:05 at 80 and 90 dB.
        Dim serie As GraphSerie = MinuteSerie(New Date(2026, 3, 2, 23, 50, 0), New Single() {60, 70, 80, 90})
        ' With split set, the hours break at midnight into one series per day: Monday's 23:00 hour
        ' holds 67, and Tuesday's 00:00 hour holds 87 from 80 and 90 dB (10·log10(5.5·10^8) ≈
        ' 87.4).
        Dim days() As GraphSerie = Build(serie, Graph.GraphType.AvgGraph, Graph.ZoomLevel.Hours, True)
        Assert.Equal(2, days.Length)
        Assert.Equal(New Date() {New Date(2026, 3, 2, 23, 0, 0)}, days(0).xSerie)
        Assert.Equal(New Single() {67}, days(0).ySerie)
        Assert.Equal(New Date() {New Date(2026, 3, 3, 0, 0, 0)}, days(1).xSerie)
        Assert.Equal(New Single() {87}, days(1).ySerie)
    End Sub

    <Fact>
    Public Sub AWeekdayFilterKeepsThatDaysHoursFromStartToEnd()
        ' Monday 07:55 to Tuesday 00:05; the filter names Monday alone.
        Dim start As New Date(2026, 3, 2, 7, 55, 0)
        ' The 195 readings from 07:55 end at Tuesday 00:05, after 194 steps of five minutes.
        Dim serie As GraphSerie = MinuteSerie(start, New Single(194) {})
        Dim filter As New GraphFilter
        filter.Filter.Add(New Filter(New Date(1900, 1, 1, 8, 0, 0), New Date(1900, 1, 1, 17, 0, 0), DayOfWeek.Monday))
        serie.useFilter(filter)
        Assert.Equal(New Date(2026, 3, 2, 8, 0, 0), serie.xSerie.First())
        Assert.Equal(New Date(2026, 3, 2, 17, 55, 0), serie.xSerie.Where(Function(x) x.Day = 2).Last())
        ' Monday keeps 08:00 through 17:55, ten hours of twelve readings, so the end hour 17 is
        ' kept whole. The two Tuesday readings stay because no filter names Tuesday.
        Assert.Equal(120 + 2, serie.xSerie.Length)
        Assert.Equal(New Date(2026, 3, 2, 8, 0, 0), serie.StartDate)
    End Sub

    <Fact>
    Public Sub FullPeriodFiltersKeepOnlyTheWholeHoursDaysAndWeeks()
        ' 10:50 to 12:10: the whole hours run from 11:00 to the start of the last hour.
        Dim hours As GraphSerie = MinuteSerie(New Date(2026, 3, 2, 10, 50, 0), New Single(16) {})
        hours.useFilter(New GraphFilter With {.FullHourSet = True})
        Assert.Equal(New Date(2026, 3, 2, 11, 0, 0), hours.xSerie.First())
        Assert.Equal(New Date(2026, 3, 2, 12, 0, 0), hours.xSerie.Last())

        ' Monday 22:00 to Wednesday 02:00: the whole day is Tuesday.
        Dim days As GraphSerie = MinuteSerie(New Date(2026, 3, 2, 22, 0, 0), New Single(336) {})
        days.useFilter(New GraphFilter With {.FullDaySet = True})
        Assert.Equal(New Date(2026, 3, 3), days.xSerie.First())
        Assert.Equal(New Date(2026, 3, 4), days.xSerie.Last())

        ' Wednesday 4 March to Tuesday 17 March: the whole week starts Monday 9 March.
        Dim weeks As GraphSerie = MinuteSerie(New Date(2026, 3, 4), New Single(13 * 288) {})
        weeks.useFilter(New GraphFilter With {.FullWeekSet = True})
        Assert.Equal(New Date(2026, 3, 9), weeks.xSerie.First())
        Assert.Equal(New Date(2026, 3, 16), weeks.xSerie.Last())

        ' A graph builds the hour, day and week series of each datalog that keeps readings, here
        ' Monday's at 10:50 and not the one at 20:00 that Monday's hours leave out, whichever comes first.
        For Each emptyFirst As Boolean In New Boolean() {True, False}
            Dim graph As New Graph With {.GraphFilter = New GraphFilter}
            graph.GraphFilter.Filter.Add(New Filter(New Date(1900, 1, 1, 8, 0, 0), New Date(1900, 1, 1, 17, 0, 0), DayOfWeek.Monday))
            Dim day As New DataLog("Dag", New Date(2026, 3, 2, 10, 50, 0), New Date(2026, 3, 2, 10, 55, 0), 70)
            day.LoadValues(New String() {"56", "56"})
            Dim evening As New DataLog("Aften", New Date(2026, 3, 2, 20, 0, 0), New Date(2026, 3, 2, 20, 5, 0), 70)
            evening.LoadValues(New String() {"56", "56"})
            graph.AddDataLog(If(emptyFirst, evening, day))
            graph.AddDataLog(If(emptyFirst, day, evening))
            graph.BuildSeries()
            graph.DisplayLevel = Graph.ZoomLevel.Hours
            ' Either way only Dag's series remain, so a datalog that the filter empties leaves no
            ' series even when it is added first.
            Assert.Equal(New String() {"Dag", "Dag"}, graph.GraphSeries.Cast(Of GraphSerie)().Select(Function(serie) serie.Name))
        Next
    End Sub

    <Fact>
    Public Sub OffsetDaysCountTheWholeDayFiltersFromMondayOn()
        Dim midnight As New Date(1900, 1, 1)
        Dim filter As New GraphFilter
        filter.Filter.Add(New Filter(midnight, midnight, DayOfWeek.Monday))
        filter.Filter.Add(New Filter(midnight, midnight, DayOfWeek.Tuesday))
        filter.Filter.Add(New Filter(midnight, midnight, DayOfWeek.Thursday))
        ' Monday, Tuesday and Thursday all run midnight to midnight, yet the count is 2. Once
        ' Tuesday covers only 8 to 17, the count drops to 1.
        Assert.Equal(2, filter.getOffsetDays())
        filter.Filter(1) = New Filter(midnight.AddHours(8), midnight.AddHours(17), DayOfWeek.Tuesday)
        Assert.Equal(1, filter.getOffsetDays())
    End Sub

    <Fact>
    Public Sub GraphDatesGiveTheChartsIntervals()
        Dim wednesday As New GraphDate With {.graphDate = New Date(2026, 3, 4, 10, 35, 0)}
        ' From Wednesday 4 March 10:35, the first intervals are the hour's start for minutes,
        ' 23:00 the evening before for hours, Monday 2 March for days and Sunday 1 March for
        ' weeks.
        Assert.Equal(New Date(2026, 3, 4, 10, 0, 0), wednesday.firstInterval(Graph.ZoomLevel.Minutes, Graph.GraphType.dBGraph))
        Assert.Equal(New Date(2026, 3, 3, 23, 0, 0), wednesday.firstInterval(Graph.ZoomLevel.Hours, Graph.GraphType.AvgGraph))
        Assert.Equal(New Date(2026, 3, 2), wednesday.firstInterval(Graph.ZoomLevel.Days, Graph.GraphType.dBGraph))
        Assert.Equal(New Date(2026, 3, 1), wednesday.firstInterval(Graph.ZoomLevel.Weeks, Graph.GraphType.BackgroundGraph))
        Assert.Equal(New Date(2026, 3, 4, 11, 0, 0), wednesday.lastInterval(Graph.ZoomLevel.Minutes))
        Assert.Equal(New Date(2026, 3, 9), wednesday.lastInterval(Graph.ZoomLevel.Days))
        ' trunc gives the start of the period before the one holding the date: 09:00, Tuesday 3
        ' March, and Monday 23 February, a week before the week's own Monday.
        Assert.Equal(New Date(2026, 3, 4, 9, 0, 0), wednesday.trunc(Graph.ZoomLevel.Hours))
        Assert.Equal(New Date(2026, 3, 3), wednesday.trunc(Graph.ZoomLevel.Days))
        Assert.Equal(New Date(2026, 2, 23), wednesday.trunc(Graph.ZoomLevel.Weeks))
    End Sub

End Class
