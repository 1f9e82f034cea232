' Holds one logged measurement series as parallel arrays of timestamps and level values, together
' with its name, reference, zoom level, value kind and start date. When y values are assigned at
' minute zoom, the x axis is regenerated on a five-minute grid from the start date. buildSeries
' regroups the points into hourly, daily or weekly buckets. It uses calcDates to find each bucket
' boundary and a Value object to combine each bucket's readings, and it can cut the result into
' several new series at day, week or month edges. useFilter trims the points in place by weekday
' hour windows and by whole-period rules, while getString, LoadXValues and LoadYValues turn the
' series into text lines and back.
Option Compare Binary
Option Explicit On 

Imports System.Text

'This is the class for a single measurement. It contains the measurement values as well as the measuring time
Public Class GraphSerie
    Private strName As String
    ''' <summary>
    ''' Fixed at construction, since there is no setter; a series at another zoom level has to be a
    ''' new GraphSerie, which is how buildSeries produces its results.
    ''' </summary>
    Private enumZoomLevel As Graph.ZoomLevel
    Private enumSerieType As Graph.GraphType
    Private dateStart As Date
    ''' <summary>
    ''' Parallel to arrYSerie: index i of both arrays describes the same reading, so code that
    ''' rebuilds one must rebuild the other with the same length.
    ''' </summary>
    Private arrXSerie() As Date
    Private arrYSerie() As Single
    Private strReference As String

    Public Sub New(ByVal name As String, ByVal reference As String, ByVal zoomLevel As Graph.ZoomLevel, ByVal serieType As Graph.GraphType, ByVal start As Date)
        strName = name
        strReference = reference
        enumZoomLevel = zoomLevel
        enumSerieType = serieType
        dateStart = start
    End Sub

    ''' <summary>
    ''' Preallocates both arrays at the given length, so callers can fill them in place through the
    ''' xSerie and ySerie getters (as buildSeries does with CopyTo) without going through the ySerie
    ''' setter.
    ''' </summary>
    Public Sub New(ByVal zoomLevel As Graph.ZoomLevel, ByVal size As Integer)
        enumZoomLevel = zoomLevel
        arrXSerie = CType(Array.CreateInstance(GetType(Date), size), Date())
        arrYSerie = CType(Array.CreateInstance(GetType(Single), size), Single())
    End Sub

    ''' <summary>
    ''' Leaves both arrays Nothing; they must be assigned or loaded before EndDate, buildSeries,
    ''' getString or useFilter read their Length.
    ''' </summary>
    Public Sub New(ByVal zoomLevel As Graph.ZoomLevel)
        enumZoomLevel = zoomLevel
    End Sub

    ''' <summary>
    ''' Defaults to minute zoom, the only level at which assigning ySerie regenerates the x axis.
    ''' </summary>
    Public Sub New()
        Me.New(Graph.ZoomLevel.Minutes)
    End Sub

    'The name of the serie
    Public Property Name() As String
        Get
            Return strName
        End Get
        Set(ByVal Value As String)
            strName = Value
        End Set
    End Property

    'The date that specifies when the measurement begins
    Public Property StartDate() As Date
        Get
            Return dateStart
        End Get
        Set(ByVal Value As Date)
            dateStart = Value
        End Set
    End Property

    Public ReadOnly Property EndDate() As Date
        Get
            ' Takes the last element, which is the latest time when the x values ascend, as
            ' ReCalculate produces them; an empty array gives the default Date value that
            ' CDate(Nothing) yields.
            If arrXSerie.Length <> 0 Then
                Return arrXSerie(arrXSerie.Length - 1)
            Else
                Return CDate(Nothing)
            End If
        End Get
    End Property

    Public ReadOnly Property ZoomLevel() As Graph.ZoomLevel
        Get
            Return enumZoomLevel
        End Get
    End Property

    'Specifies the kind of values represented in the serie
    Public Property SerieType() As Graph.GraphType
        Get
            Return enumSerieType
        End Get
        Set(ByVal Value As Graph.GraphType)
            enumSerieType = Value
        End Set
    End Property

    'Array containing the y coordinate values of the serie
    Public Property ySerie() As Single()
        Get
            Return Me.arrYSerie
        End Get
        Set(ByVal Value() As Single)
            Me.arrYSerie = Value

            ' At minute zoom the incoming values also replace the x axis, because ReCalculate
            ' rebuilds it from dateStart, so StartDate should be set before ySerie. Writing single
            ' elements through the getter, as LoadYValues does, never reaches this setter.
            If Me.ZoomLevel = Graph.ZoomLevel.Minutes Then
                ReCalculate()
            End If

        End Set
    End Property

    'array containing the x coordinate values of the serie
    Public Property xSerie() As Date()
        Get
            Return Me.arrXSerie
        End Get
        Set(ByVal Value() As Date)
            Me.arrXSerie = Value
        End Set
    End Property

    'As above but filtered. Important: this only works at zoomlevel 5 minutes. If zoomlevel is changed a new graphserie must be created
    Public Property xSerieSplit(ByVal offset As Date, ByVal filter As GraphFilter) As Date()
        Get
            ' The shift moves the first point's calendar date onto the target while keeping every
            ' time of day. Example: first point 3 March 14:05, target 1 March 00:00, shift two
            ' days, so the first point becomes 1 March 14:05 and all others move back two days.
            ' Arrays are reference types, so retXSerie is the stored x array itself and the series
            ' keeps the shifted timestamps.
            Dim target As Date = offset.AddDays(filter.getOffsetDays)

            Dim retXSerie() As Date = Me.xSerie
            Dim shift As TimeSpan
            Dim x As Integer
            shift = retXSerie(0).Date.Subtract(target)
            For x = 0 To retXSerie.Length - 1
                retXSerie(x) = retXSerie(x).Subtract(shift)
            Next

            Return retXSerie
        End Get
        Set(ByVal Value() As Date)
            ' The setter ignores offset and filter and stores the array as given.
            arrXSerie = Value
        End Set
    End Property


    Public Property reference() As String
        Get
            Return strReference
        End Get
        Set(ByVal Value As String)
            strReference = Value
        End Set
    End Property

    'Adjust x Coordinates to 5 minutes since BK2250 can only log 20Hz with 5 minute intervals.
    Private Sub ReCalculate()
        ' Both new arrays take the length of the y data, so after this call the two arrays match
        ' even if the old x array had another length.
        Dim xSerie(arrYSerie.Length - 1) As Date
        Dim ySerie(arrYSerie.Length - 1) As Single
        Dim tempDate As Date

        ' Aligns the start to a five-minute mark, keeping its seconds. VB Mod keeps the dividend's
        ' sign, so minute 3 gives (5-3) Mod 5 = 2 and moves forward to minute 5, while minute 7
        ' gives -2 Mod 5 = -2 and moves back to 5, and minute 12 moves back to 10.
        tempDate = dateStart.AddMinutes((5 - DatePart(DateInterval.Minute, dateStart)) Mod 5)

        Dim x As Integer
        ' Each reading takes the next grid point: with an aligned start of 10:05, readings 0, 1
        ' and 2 get 10:05, 10:10 and 10:15.
        For x = 0 To arrYSerie.Length - 1
            ySerie(x) = arrYSerie(x)
            xSerie(x) = tempDate
            tempDate = tempDate.AddMinutes(5)
        Next

        arrYSerie = ySerie
        arrXSerie = xSerie

    End Sub

    'Private sub which calculates the date in order to build the bars in a more exact way.
    Private Sub calcDates(ByVal pointer As Integer, ByVal startDate As Date, ByRef startOfNextSerie As GraphDate, _
                    ByRef startOfNextValue As GraphDate, ByVal zoomLevel As Graph.ZoomLevel, ByVal onlyValue As Boolean)
        ' Both boundaries are computed from the point at index pointer and written back through
        ' the ByRef GraphDate arguments; at minute zoom no case matches and both keep their
        ' previous values.
        Dim minutes As Integer = Me.arrXSerie(pointer).Minute
        Dim hour As Integer = Me.arrXSerie(pointer).Hour
        ' DayOfWeek counts Sunday as 0 through Saturday as 6, and the day and week cases add days
        ' based on that count.
        Dim day As Integer = Me.arrXSerie(pointer).DayOfWeek

        Select Case zoomLevel
            Case Graph.ZoomLevel.Hours
                ' Rounds up to the next full hour, keeping seconds: 10:25 gives 11:00. The serie
                ' boundary lies 23 - hour hours later, at the following midnight (11:00 plus 13
                ' hours).
                startOfNextValue.graphDate = Me.arrXSerie(pointer).AddMinutes(60 - minutes)
                If onlyValue = False Then
                    startOfNextSerie.graphDate = startOfNextValue.graphDate.AddHours(23 - hour)
                End If

            Case Graph.ZoomLevel.Days
                ' Next midnight: Wednesday 10:25 plus 35 minutes and 13 hours is Thursday 00:00.
                ' The serie boundary is then 7 - 3 = 4 days on, Monday 00:00.
                startOfNextValue.graphDate = Me.arrXSerie(pointer).AddMinutes(60 - minutes).AddHours(23 - hour)

                'calculates start of next serie. If this is not needed -> onlyValue=true
                If onlyValue = False Then
                    startOfNextSerie.graphDate = startOfNextValue.graphDate.AddDays(7 - day)
                End If

            ' A value bucket ends at the Monday midnight after the point: Wednesday 10:25 reaches
            ' Thursday 00:00, then 4 more days. For a Sunday point day is 0, so it lands eight
            ' days after that Sunday. The serie ends on the first day of the month after that
            ' Monday's month.
            Case Graph.ZoomLevel.Weeks

                'calculates start of next serie. If this is not needed -> onlyValue=true
                startOfNextValue.graphDate = Me.arrXSerie(pointer).AddMinutes(60 - minutes).AddHours(23 - hour).AddDays(7 - day)
                If onlyValue = False Then
                    startOfNextSerie.graphDate = New Date(startOfNextValue.graphDate.Year, _
                        startOfNextValue.graphDate.Month, 1).AddMonths(1) 'the current month
                End If

        End Select

    End Sub

    'Builds the single measurements (using the classes GraphDate, Value, back, dB, avg).
    'If split=false then the values are grouped and the average calculated. only the average value is returned. The date is returned
    'as the date where the measure ends, i.e. the collector swaps to a new measure

    Public Function buildSeries(ByVal zoomlevel As Graph.ZoomLevel, ByVal split As Boolean) As ArrayList
        ' The two lists collect the buckets of the serie being built and are emptied each time
        ' they are packed into a new GraphSerie in retGraphSerieList.
        Dim retGraphSerieList As New ArrayList
        Dim retXSerie As New ArrayList
        Dim retYSerie As New ArrayList


        Dim i As Integer = 0
        Dim y As Integer = 0 'pointer for the new arrays

        Dim startOfNextSerie As New GraphDate()

        Dim startOfNextValue As New GraphDate()


        Dim newSerie As GraphSerie

        'measures are added to a temporary value. Depending on the serietype specific operations are applied
        Dim tempValue As Value
        ' The serie type selects the Value object whose add, calc and clear combine one bucket's
        ' readings into a single number.
        Select Case Me.enumSerieType
            Case Graph.GraphType.dBGraph
                tempValue = New dB()
            Case Graph.GraphType.AvgGraph
                tempValue = New avg()
            Case Graph.GraphType.BackgroundGraph
                tempValue = New back()
        End Select

        ' Both branches seed the boundaries from the first point, so the x array must not be
        ' empty. Without split, the serie boundary moves to one day past the last point, so the
        ' loop never reaches the cut branch and every bucket lands in one serie.
        If split = True Then
            calcDates(0, Me.arrXSerie(0), startOfNextSerie, startOfNextValue, zoomlevel, False)

        Else
            calcDates(0, Me.arrXSerie(0), startOfNextSerie, startOfNextValue, zoomlevel, False)

            startOfNextSerie.graphDate = Me.arrXSerie(Me.arrXSerie.Length - 1).AddDays(1)
        End If

        tempValue.clear()


        For i = 0 To Me.xSerie.Length - 1
            ' A point before startOfNextValue joins the current bucket. A later point closes the
            ' bucket: the combined value is stored with the truncated boundary as its x value, and
            ' the point opens the next bucket. Example at hour zoom from 10:00: 10:00 and 10:30
            ' are added, then 11:00 closes the bucket, labelled from 11:00, and the next boundary
            ' becomes 12:00.
            If startOfNextSerie.graphDate > Me.xSerie(i) Then 'while the date is less than the specified measuring dates
                'When startOfNextValue is > xSerie() then there is a new xvalue and the current is plotted
                If startOfNextValue.graphDate > Me.xSerie(i) Then

                    tempValue.add(CDbl(ySerie(i)))
                Else

                    retYSerie.Add(tempValue.calc)
                    tempValue.clear()
                    retXSerie.Add(startOfNextValue.trunc(zoomlevel))

                    ' onlyValue keeps the serie boundary unchanged. Because the new boundary is
                    ' computed from this point, a gap spanning several periods produces no empty
                    ' buckets.
                    calcDates(i, Me.arrXSerie(i), startOfNextSerie, startOfNextValue, zoomlevel, True)

                    tempValue.add(CDbl(ySerie(i)))
                End If
            Else
                ' A point at or past startOfNextSerie closes the bucket and the serie together.
                ' The serie starts at its first bucket label; both boundaries are then recomputed
                ' from this point, which opens the next serie.
                retYSerie.Add(tempValue.calc)
                tempValue.clear()
                retXSerie.Add(startOfNextValue.trunc(zoomlevel))

                newSerie = New GraphSerie(zoomlevel, retYSerie.Count)
                newSerie.Name = Me.Name
                newSerie.reference = Me.reference
                newSerie.SerieType = Me.enumSerieType
                newSerie.StartDate = CDate(retXSerie(0))
                ' CopyTo fills the arrays the constructor preallocated at retYSerie.Count through
                ' the getters, so ReCalculate is not run; retXSerie has the same count because
                ' every closing adds to both lists.
                retYSerie.CopyTo(newSerie.ySerie)
                retXSerie.CopyTo(newSerie.xSerie)

                retGraphSerieList.Add(newSerie)

                calcDates(i, Me.arrXSerie(i), startOfNextSerie, startOfNextValue, zoomlevel, False)
                tempValue.add(CDbl(ySerie(i)))

                retYSerie.Clear()
                retXSerie.Clear()
            End If
        Next

        'Add last value
        If tempValue.calc > 0 Then
            ' The final open bucket is kept only when its combined value is above zero; otherwise
            ' the last serie ends with the bucket closed before it.
            retYSerie.Add(tempValue.calc)
            tempValue.clear()
            retXSerie.Add(startOfNextValue.trunc(zoomlevel))
        End If
        ' The last serie is added unconditionally and takes its start from the first collected
        ' label, so at least one bucket must exist here.
        newSerie = New GraphSerie(zoomlevel, retYSerie.Count)
        newSerie.Name = Me.Name
        newSerie.reference = Me.reference
        newSerie.StartDate = CDate(retXSerie(0))
        newSerie.SerieType = Me.enumSerieType
        retYSerie.CopyTo(newSerie.ySerie)
        retXSerie.CopyTo(newSerie.xSerie)
        retGraphSerieList.Add(newSerie)

        Return retGraphSerieList
    End Function

    ''' <summary>
    ''' Display text made of the name, the start date in the SoundLog.DATE_FORMAT pattern, the
    ''' reference and a fixed dB(A) suffix.
    ''' </summary>
    Public Overrides Function toString() As String
        Return strName & " (" & dateStart.ToString(SoundLog.DATE_FORMAT) & _
                         ") " & strReference & " dB(A)"
    End Function

    ''' <summary>
    ''' Writes one record of newline-terminated lines in a fixed order: header, name, reference,
    ''' zoom level and serie type as integers, start date, x values, then y values. LoadXValues and
    ''' LoadYValues take the last two lines as string arrays, so both sides must stay in step.
    ''' </summary>
    Public Function getString() As String
        Dim sb As New StringBuilder
        sb.Capacity = SoundLog.MAX_CAPACITY
        Dim i As Integer

        sb.Append(SoundLog.HEADER_GRAPHSERIE)
        sb.Append(ControlChars.NewLine)

        sb.Append(Me.strName)
        sb.Append(ControlChars.NewLine)

        sb.Append(Me.strReference)
        sb.Append(ControlChars.NewLine)

        sb.Append(CInt(enumZoomLevel))
        sb.Append(ControlChars.NewLine)

        sb.Append(CInt(enumSerieType))
        sb.Append(ControlChars.NewLine)

        sb.Append(Me.dateStart.ToString(FormMain.SoundLog.DateTimeFormat))
        sb.Append(ControlChars.NewLine)

        'xSerie
        For i = 0 To Me.arrXSerie.Length - 1
            sb.Append(Me.arrXSerie(i).ToString(FormMain.SoundLog.DateTimeFormat))
            sb.Append(";")
        Next
        ' The loop appends a separator after every value, so the trailing one is dropped here.
        sb.Remove(sb.Length - ";".Length, ";".Length) 'remove last ;

        sb.Append(ControlChars.NewLine)

        'ySerie
        For i = 0 To Me.arrYSerie.Length - 1
            ' Single.ToString here and Convert.ToSingle in LoadYValues both use the current
            ' culture's number format, so values read back on the same culture keep their decimal
            ' separator.
            sb.Append(Me.arrYSerie(i).ToString)
            sb.Append(";")
        Next
        sb.Remove(sb.Length - ";".Length, ";".Length) 'remove last ;

        sb.Append(ControlChars.NewLine)

        Return sb.ToString
    End Function

    Public Sub LoadXValues(ByVal xValues() As String)
        ' The array is resized to the input count, so loading replaces the x axis entirely,
        ' including its length.
        ReDim arrXSerie(xValues.Length - 1)
        Dim i As Integer
        For i = 0 To xValues.Length - 1
            arrXSerie(i) = [Date].Parse(xValues(i), FormMain.SoundLog.DateTimeFormat)
        Next
    End Sub

    Public Sub LoadYValues(ByVal yValues() As String)
        ReDim arrYSerie(yValues.Length - 1)
        Dim i As Integer
        For i = 0 To yValues.Length - 1
            ' Me.ySerie(i) indexes the array returned by the getter, so elements are written
            ' directly, ReCalculate does not run, and x values loaded earlier stay as they are.
            Me.ySerie(i) = Convert.ToSingle(yValues(i))
        Next
    End Sub

    Public Sub useFilter(ByVal filter As GraphFilter)
        Dim i As Integer
        Dim mondayfilset As Boolean = False
        Dim tuesdayfilset As Boolean = False
        Dim wednesdayfilset As Boolean = False
        Dim thursdayfilset As Boolean = False
        Dim fridayfilset As Boolean = False
        Dim saturdayfilset As Boolean = False
        Dim sundayfilset As Boolean = False

        Dim mondayFrom As Date
        Dim mondayTo As Date
        Dim tuesdayFrom As Date
        Dim tuesdayTo As Date
        Dim wednesdayFrom As Date
        Dim wednesdayTo As Date
        Dim thursdayFrom As Date
        Dim thursdayTo As Date
        Dim fridayFrom As Date
        Dim fridayTo As Date
        Dim saturdayFrom As Date
        Dim saturdayTo As Date
        Dim sundayFrom As Date
        Dim sundayTo As Date

        Dim pointerXSerieIsInFullHours As Boolean

        Dim XSerieList As New ArrayList
        Dim YSerieList As New ArrayList

        '' All the following variables indicate the beginning and the end of one week, one day or one hourblock.
        '' They indicate if the graphserie represents at least one whole day/week/hour etc
        Dim HourFrom As Date = arrXSerie(0).Date.AddHours(arrXSerie(0).Hour)
        ' The bounds come from the first and last points, so the x array must be non-empty and in
        ' time order. For data from 10:20 to 13:40, HourTo is 11:00 and LastHour is 13:00.
        Dim HourTo As Date = HourFrom.AddHours(1)
        Dim DayFrom As Date = arrXSerie(0).Date
        Dim DayTo As Date = DayFrom.AddDays(1)
        ' Adding 8 - DayOfWeek days gives the next Monday: Wednesday (3) plus 5. A Sunday start
        ' (0) gives the Monday eight days later.
        Dim WeekFrom As Date = arrXSerie(0).Date.AddDays(8 - arrXSerie(0).DayOfWeek)
        Dim LastHour As Date = arrXSerie(arrXSerie.Length - 1).Date.AddHours(arrXSerie(arrXSerie.Length - 1).Hour)
        Dim LastDay As Date = arrXSerie(arrXSerie.Length - 1).Date
        ' Gives the Monday of the last point's week for Monday to Saturday; for a Sunday, 0 plus
        ' one day gives the following Monday.
        Dim LastWeek As Date = arrXSerie(arrXSerie.Length - 1).Date.AddDays(-(arrXSerie(arrXSerie.Length - 1).DayOfWeek) + 1)

        'If there is filter set for a day, weekday etc, the appropriate From and To variable are set
        Dim filterDay As Object
        ' Each entry sets the hour window for its weekday, and a later entry for the same weekday
        ' overrides an earlier one. Weekdays without an entry stay unfiltered.
        For i = 0 To filter.Filter.Count - 1
            filterDay = filter.Filter(i).DayOfWeek
            If filterDay = DayOfWeek.Monday Then
                mondayFrom = filter.Filter(i).FromTime
                mondayTo = filter.Filter(i).ToTime
                mondayfilset = True
            ElseIf filterDay = DayOfWeek.Tuesday Then
                tuesdayFrom = filter.Filter(i).FromTime
                tuesdayTo = filter.Filter(i).ToTime
                tuesdayfilset = True
            ElseIf filterDay = DayOfWeek.Wednesday Then
                wednesdayFrom = filter.Filter(i).FromTime
                wednesdayTo = filter.Filter(i).ToTime
                wednesdayfilset = True
            ElseIf filterDay = DayOfWeek.Thursday Then
                thursdayFrom = filter.Filter(i).FromTime
                thursdayTo = filter.Filter(i).ToTime
                thursdayfilset = True
            ElseIf filterDay = DayOfWeek.Friday Then
                fridayFrom = filter.Filter(i).FromTime
                fridayTo = filter.Filter(i).ToTime
                fridayfilset = True
            ElseIf filterDay = DayOfWeek.Saturday Then
                saturdayFrom = filter.Filter(i).FromTime
                saturdayTo = filter.Filter(i).ToTime
                saturdayfilset = True
            ElseIf filterDay = DayOfWeek.Sunday Then
                sundayFrom = filter.Filter(i).FromTime
                sundayTo = filter.Filter(i).ToTime
                sundayfilset = True
            End If
        Next i

        For i = 0 To arrXSerie.Length - 1
            pointerXSerieIsInFullHours = True

            '' If fullHourSet is true only the N measures are taken for which every measure has his correspondend measure N hours after its filter-start.
            '' If fullHourSet is false only the first N measures of the current hour are taken. 
            If filter.FullHourSet = True And LastHour > HourTo Then
                If arrXSerie(i) >= HourTo Then
                    pointerXSerieIsInFullHours = True
                Else
                    pointerXSerieIsInFullHours = False
                End If
                If arrXSerie(i) > LastHour Or pointerXSerieIsInFullHours = False Then
                    pointerXSerieIsInFullHours = False
                Else
                    pointerXSerieIsInFullHours = True
                End If
            Else
                pointerXSerieIsInFullHours = True
            End If

            '' Dito for day
            Dim pointerXSerieIsInFullDays As Boolean = True
            ' Same rule by day: for data from 2 to 5 March, points from 3 March 00:00 through 5
            ' March 00:00 remain.
            If filter.FullDaySet = True And LastDay > DayTo Then
                If arrXSerie(i) >= DayTo Then
                    pointerXSerieIsInFullDays = True
                Else
                    pointerXSerieIsInFullDays = False
                End If
                If arrXSerie(i) > LastDay Or pointerXSerieIsInFullDays = False Then
                    pointerXSerieIsInFullDays = False
                Else
                    pointerXSerieIsInFullDays = True
                End If
            Else
                pointerXSerieIsInFullDays = True
            End If

            '' Dito for weeks
            Dim pointerXSerieIsInFullWeeks As Boolean = True
            ' Same rule by week, from the first Monday after the first point through the Monday
            ' starting the last point's week, both at midnight.
            If filter.FullWeekSet = True And LastWeek > WeekFrom Then
                If arrXSerie(i) >= WeekFrom Then
                    pointerXSerieIsInFullWeeks = True
                Else
                    pointerXSerieIsInFullWeeks = False
                End If
                If arrXSerie(i) > LastWeek Or pointerXSerieIsInFullWeeks = False Then
                    pointerXSerieIsInFullWeeks = False
                Else
                    pointerXSerieIsInFullWeeks = True
                End If
            Else
                pointerXSerieIsInFullWeeks = True
            End If

            '' If this measure has to be taken from the serie will be decide in the following lines containing a select case.
            If pointerXSerieIsInFullHours = True And pointerXSerieIsInFullDays = True And pointerXSerieIsInFullWeeks = True Then
                Dim xSerieDay As Integer = arrXSerie(i).DayOfWeek
                Dim pointerInRange As Boolean
                Select Case xSerieDay
                    Case DayOfWeek.Monday
                        If mondayfilset = True Then
                            ' Only hours are compared, inclusive at both ends: From 8:30 and To
                            ' 17:15 keep readings from 08:00 through 17:59. A window whose two
                            ' hours are both 0 removes every reading on that weekday.
                            If arrXSerie(i).Hour >= mondayFrom.Hour And arrXSerie(i).Hour <= mondayTo.Hour And Not (mondayFrom.Hour = 0 And mondayTo.Hour = 0) Then
                                pointerInRange = True
                            Else
                                pointerInRange = False
                            End If
                        Else
                            pointerInRange = True
                        End If

                    Case DayOfWeek.Tuesday
                        If tuesdayfilset = True Then
                            If arrXSerie(i).Hour >= tuesdayFrom.Hour And arrXSerie(i).Hour <= tuesdayTo.Hour And Not (tuesdayFrom.Hour = 0 And tuesdayTo.Hour = 0) Then
                                pointerInRange = True
                            Else
                                pointerInRange = False
                            End If
                        Else
                            pointerInRange = True
                        End If

                    Case DayOfWeek.Wednesday
                        If wednesdayfilset = True Then
                            If arrXSerie(i).Hour >= wednesdayFrom.Hour And arrXSerie(i).Hour <= wednesdayTo.Hour And Not (wednesdayFrom.Hour = 0 And wednesdayTo.Hour = 0) Then
                                pointerInRange = True
                            Else
                                pointerInRange = False
                            End If
                        Else
                            pointerInRange = True
                        End If

                    Case DayOfWeek.Thursday
                        If thursdayfilset = True Then
                            If arrXSerie(i).Hour >= thursdayFrom.Hour And arrXSerie(i).Hour <= thursdayTo.Hour And Not (thursdayFrom.Hour = 0 And thursdayTo.Hour = 0) Then
                                pointerInRange = True
                            Else
                                pointerInRange = False
                            End If
                        Else
                            pointerInRange = True
                        End If

                    Case DayOfWeek.Friday
                        If fridayfilset = True Then
                            If arrXSerie(i).Hour >= fridayFrom.Hour And arrXSerie(i).Hour <= fridayTo.Hour And Not (fridayFrom.Hour = 0 And fridayTo.Hour = 0) Then
                                pointerInRange = True
                            Else
                                pointerInRange = False
                            End If
                        Else
                            pointerInRange = True
                        End If

                    Case DayOfWeek.Saturday
                        If saturdayfilset = True Then
                            If arrXSerie(i).Hour >= saturdayFrom.Hour And arrXSerie(i).Hour <= saturdayTo.Hour And Not (saturdayFrom.Hour = 0 And saturdayTo.Hour = 0) Then
                                pointerInRange = True
                            Else
                                pointerInRange = False
                            End If
                        Else
                            pointerInRange = True
                        End If

                    Case DayOfWeek.Sunday
                        If sundayfilset = True Then
                            If arrXSerie(i).Hour >= sundayFrom.Hour And arrXSerie(i).Hour <= sundayTo.Hour And Not (sundayFrom.Hour = 0 And sundayTo.Hour = 0) Then
                                pointerInRange = True
                            Else
                                pointerInRange = False
                            End If
                        Else
                            pointerInRange = True
                        End If
                End Select
                If pointerInRange = True Then
                    XSerieList.Add(arrXSerie(i))
                    YSerieList.Add(arrYSerie(i))
                End If
            End If
        Next i


        ' The kept points replace both arrays. If none pass, ReDim to -1 leaves empty arrays and
        ' dateStart keeps its old value; otherwise dateStart moves to the first kept point.
        Array.Clear(arrXSerie, 0, arrXSerie.Length)
        Array.Clear(arrYSerie, 0, arrYSerie.Length)
        ReDim arrXSerie(XSerieList.Count - 1)
        ReDim arrYSerie(YSerieList.Count - 1)

        Dim j As Integer
        For j = 0 To XSerieList.Count - 1
            arrXSerie(j) = XSerieList.Item(j)
            arrYSerie(j) = YSerieList.Item(j)
        Next

        If arrXSerie.Length <> 0 Then dateStart = arrXSerie(0)

    End Sub

End Class
