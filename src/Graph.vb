' Holds one graph document: its display settings, the data logs it came from and the series
' derived from them, and reads and writes it as a line-based text file. BuildSeries turns each
' stored data log into a minute series plus average and background series for hours, days and
' weeks. DisplayLevel, DisplayType and the compare flags then decide what GraphSeries, GraphName
' and the date-range functions report. toString and LoadFile share one line order, split by header
' constants from SoundLog, so a change to one must be matched in the other. The constructors read
' defaults and the UI culture from FormMain.SoundLog, so that object must already exist.
#Region "Imports"
Imports System.IO
Imports System.Text
Imports System.Threading

#End Region
#Region "Namespace"
''' <summary>
''' Series and data logs sit in ArrayLists as Object, so their members (Reference, ZoomLevel,
''' StartDate and so on) are resolved late-bound, and a misspelled member fails only at run time.
''' </summary>
Public Class Graph

#Region "declarations"
    ''' <summary>
    ''' Base text that GraphName puts in front of a localized suffix; it is the second line of the
    ''' saved file.
    ''' </summary>
    Private strName As String
    Private intZoomLevel As ZoomLevel
    Private intGraphType As GraphType
    Private strDir As String
    Private strFileName As String
    ''' <summary>
    ''' Plain strings; LoadFile fills it from HEADER_SELECTED_FILES records and toString writes each
    ''' item's ToString.
    ''' </summary>
    Private objSelectedFiles As New ArrayList
    ''' <summary>
    ''' Source data logs; BuildSeries derives series from them, and minYValue and maxYValue scan
    ''' their Reference values.
    ''' </summary>
    Private objDataLogFiles As New ArrayList
    Private objSelectedSeries As New ArrayList
    ''' <summary>
    ''' Series for every zoom level at once; GraphSeries and the date functions keep only those
    ''' matching intZoomLevel.
    ''' </summary>
    Private objGraphSeries As New ArrayList
    ''' <summary>
    ''' Seeded from SoundLog settings in the constructor and replaced by the filter section when a
    ''' file is loaded.
    ''' </summary>
    Private objGraphFilter As New GraphFilter
    ''' <summary>
    ''' CompareMinutes is saved and loaded, but GraphName and BuildSeries never read it.
    ''' </summary>
    Private boCompareMinutes As Boolean
    Private boCompareHours As Boolean
    Private boCompareDays As Boolean
    Private boCompareWeeks As Boolean
#End Region
#Region "Enumarations"
    Public Enum ZoomLevel
        Minutes = 1
        Hours = 2
        Days = 3
        Weeks = 4
    End Enum
    Public Enum GraphType
        dBGraph = 0
        AvgGraph = 1
        BackgroundGraph = 2
    End Enum
    ''' <summary>
    ''' Selects the text in GraphException; NotFoundError has no case there and gets the Case Else
    ''' text.
    ''' </summary>
    Public Enum graphMessage
        FormatError = 1
        FileNotFoundError = 2
        PathNotFoundError = 3
        PathTooLongError = 4
        IOError = 5
        UnauthError = 6
        NotFoundError = 7
    End Enum
#End Region
#Region "Constructors"
    ''' <summary>
    ''' FileName starts as the localized new-graph text, not a path, until LoadFile or SaveFile
    ''' replaces it.
    ''' </summary>
    Public Sub New()
        intZoomLevel = ZoomLevel.Minutes
        intGraphType = GraphType.dBGraph
        objGraphFilter.FullHourSet = FormMain.SoundLog.RegFullHourFilter
        objGraphFilter.FullDaySet = FormMain.SoundLog.RegFullDayFilter
        objGraphFilter.FullWeekSet = FormMain.SoundLog.RegFullWeekFilter
        objGraphFilter.Filter = FormMain.SoundLog.RegHoursFilter
        ' This changes the UI culture of the whole calling thread, not just this object, so the
        ' resource lookup below uses RegLocale.
        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(FormMain.SoundLog.RegLocale)
        Dim resMan As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGraph))
        FileName = resMan.GetString("NewGraphText")
    End Sub
    Public Sub New(ByVal fileName As String)
        Me.New()
        ' If LoadFile throws, the exception leaves the constructor, so a half-loaded Graph never
        ' reaches the caller.
        LoadFile(fileName)
        ' Repeats what LoadFile already set on success.
        Me.FileName = fileName
    End Sub
#End Region
#Region "properties"
    ''' <summary>
    ''' The result is strName, a space and a resource string chosen first by type, then by zoom; for
    ''' Hours, Days and Weeks the matching compare flag selects the Compare variant, while Minutes
    ''' never does. Example: AvgGraph at Days with CompareDays True gives strName plus the
    ''' graphNameDaysAVGCompare text.
    ''' </summary>
    Public ReadOnly Property GraphName() As String
        Get
            ' Like the constructor, this resets the thread's UI culture on every read, so the
            ' lookup follows the current RegLocale.
            Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(FormMain.SoundLog.RegLocale)
            Dim resMan As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGraph))

            Select Case intGraphType
                Case GraphType.dBGraph
                    Select Case intZoomLevel
                        Case ZoomLevel.Minutes
                            Return strName + " " + resMan.GetString("graphNameMinutesDB")
                        Case ZoomLevel.Hours
                            If boCompareHours = True Then
                                Return strName + " " + resMan.GetString("graphNameHoursDBCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameHoursDB")
                            End If
                        Case ZoomLevel.Days
                            If boCompareDays = True Then
                                Return strName + " " + resMan.GetString("graphNameDaysDBCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameDaysDB")
                            End If
                        Case ZoomLevel.Weeks
                            If boCompareWeeks = True Then
                                Return strName + " " + resMan.GetString("graphNameWeeksDBCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameWeeksDB")
                            End If
                    End Select
                Case GraphType.AvgGraph
                    Select Case intZoomLevel
                        Case ZoomLevel.Minutes
                            Return strName + " " + resMan.GetString("graphNameMinutesAVG")
                        Case ZoomLevel.Hours
                            If boCompareHours = True Then
                                Return strName + " " + resMan.GetString("graphNameHoursAVGCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameHoursAVG")
                            End If
                        Case ZoomLevel.Days
                            If boCompareDays = True Then
                                Return strName + " " + resMan.GetString("graphNameDaysAVGCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameDaysAVG")
                            End If
                        Case ZoomLevel.Weeks
                            If boCompareWeeks = True Then
                                Return strName + " " + resMan.GetString("graphNameWeeksAVGCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameWeeksAVG")
                            End If
                    End Select
                Case GraphType.BackgroundGraph
                    Select Case intZoomLevel
                        Case ZoomLevel.Minutes
                            Return strName + " " + resMan.GetString("graphNameMinutesBACK")
                        Case ZoomLevel.Hours
                            If boCompareHours = True Then
                                Return strName + " " + resMan.GetString("graphNameHoursBACKCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameHoursBACK")
                            End If
                        Case ZoomLevel.Days
                            If boCompareDays = True Then
                                Return strName + " " + resMan.GetString("graphNameDaysBACKCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameDaysBACK")
                            End If
                        Case ZoomLevel.Weeks
                            If boCompareWeeks = True Then
                                Return strName + " " + resMan.GetString("graphNameWeeksBACKCompare")
                            Else
                                Return strName + " " + resMan.GetString("graphNameWeeksBACK")
                            End If
                    End Select
            End Select
            ' This is reached only for a type or zoom outside the enums.
            Return Nothing
        End Get
    End Property
    ''' <summary>
    ''' Starts at 120 and drops to Reference minus 20 whenever a log's value is lower: references 90
    ''' and 60 give 40, and 110 alone gives 90. With no data logs it stays 120.
    ''' </summary>
    Public ReadOnly Property minYValue() As Integer
        Get
            Dim minY As Integer = 120
            Dim intIndex As Integer
            For intIndex = 0 To objDataLogFiles.Count - 1
                If minY > objDataLogFiles(intIndex).Reference - 20 Then minY = objDataLogFiles(intIndex).Reference - 20
            Next
            Return minY
        End Get
    End Property
    ''' <summary>
    ''' Starts at 0 and rises to the largest Reference plus 30: references 90 and 60 give 120. With
    ''' no data logs it returns 0, below minYValue's 120.
    ''' </summary>
    Public ReadOnly Property maxYValue() As Integer
        Get
            Dim maxY As Integer
            Dim intIndex As Integer

            maxY = 0
            For intIndex = 0 To objDataLogFiles.Count - 1
                If maxY < objDataLogFiles(intIndex).Reference + 30 Then maxY = objDataLogFiles(intIndex).Reference + 30
            Next

            Return maxY
        End Get
    End Property
    Public Property Name() As String
        Get
            Return strName
        End Get
        Set(ByVal Value As String)
            strName = Value
        End Set
    End Property
    Public Property Dir() As String
        Get
            Return strDir
        End Get
        Set(ByVal Value As String)
            strDir = Value
        End Set
    End Property
    Public Property FileName() As String
        Get
            Return strFileName
        End Get
        Set(ByVal Value As String)
            strFileName = Value
        End Set
    End Property
    ''' <summary>
    ''' Builds a new list on each read, holding only series whose ZoomLevel equals the current
    ''' DisplayLevel; adding to or removing from the result leaves the graph's list unchanged.
    ''' </summary>
    Public ReadOnly Property GraphSeries() As ArrayList
        Get
            Dim intIndex As Integer
            Dim objList As New ArrayList
            For intIndex = 0 To objGraphSeries.Count - 1
                If objGraphSeries(intIndex).ZoomLevel = intZoomLevel Then objList.Add(objGraphSeries(intIndex))
            Next
            Return objList
        End Get
    End Property
    ''' <summary>
    ''' Returns the internal list itself, so a caller that adds or clears through it changes the
    ''' graph directly.
    ''' </summary>
    Public ReadOnly Property DatalogFiles() As ArrayList
        Get
            Return objDataLogFiles
        End Get
    End Property
    Public Property SelectedFiles() As ArrayList
        Get
            Return objSelectedFiles
        End Get
        Set(ByVal Value As ArrayList)
            objSelectedFiles = Value
        End Set
    End Property
    ''' <summary>
    ''' One entry per stored series at every zoom level, not only the current one.
    ''' </summary>
    Public ReadOnly Property SerieList() As String()
        Get
            ' With Count 0 this declares a zero-length array, but the Else branch returns
            ' String.Empty.Split() instead of it.
            Dim objList(objGraphSeries.Count - 1) As String
            If objGraphSeries.Count <> 0 Then
                Dim intIndex As Integer
                For intIndex = 0 To objGraphSeries.Count - 1
                    objList(intIndex) = objGraphSeries(intIndex).ToString
                Next
                Return objList
            Else
                Return (String.Empty.Split())
            End If
        End Get
    End Property
    Public Property SelectedSeries() As ArrayList
        Get
            Return objSelectedSeries
        End Get
        Set(ByVal Value As ArrayList)
            objSelectedSeries = Value
        End Set
    End Property
    Public Property GraphFilter() As GraphFilter
        Get
            Return objGraphFilter
        End Get
        Set(ByVal Value As GraphFilter)
            objGraphFilter = Value
        End Set
    End Property
    Public Property CompareMinutes() As Boolean
        Get
            Return boCompareMinutes
        End Get
        Set(ByVal Value As Boolean)
            boCompareMinutes = Value
        End Set
    End Property
    Public Property CompareHours() As Boolean
        Get
            Return boCompareHours
        End Get
        Set(ByVal Value As Boolean)
            boCompareHours = Value
        End Set
    End Property
    Public Property CompareDays() As Boolean
        Get
            Return boCompareDays
        End Get
        Set(ByVal Value As Boolean)
            boCompareDays = Value
        End Set
    End Property
    Public Property CompareWeeks() As Boolean
        Get
            Return boCompareWeeks
        End Get
        Set(ByVal Value As Boolean)
            boCompareWeeks = Value
        End Set
    End Property
    Public Property DisplayLevel() As ZoomLevel
        Get
            Return intZoomLevel
        End Get
        Set(ByVal Value As ZoomLevel)
            intZoomLevel = Value
        End Set
    End Property
    Public Property DisplayType() As GraphType
        Get
            Return intGraphType
        End Get
        Set(ByVal Value As GraphType)
            intGraphType = Value
        End Set
    End Property
#End Region
#Region "Public Methods"
    Public Sub AddSerie(ByVal objGraphSerie As GraphSerie)
        objGraphSeries.Add(objGraphSerie)
    End Sub
    ''' <summary>
    ''' The parameter has the same name as the field, so Me. is needed to reach the graph's own
    ''' list; items are appended in order and the passed list is only read.
    ''' </summary>
    Public Sub AddSeries(ByRef objGraphSeries As ArrayList)
        Dim intCount As Integer
        For intCount = 0 To objGraphSeries.Count - 1
            Me.objGraphSeries.Add(objGraphSeries(intCount))
        Next
    End Sub
    Public Sub AddDataLog(ByVal dataLog As DataLog)
        objDataLogFiles.Add(dataLog)
    End Sub
    ''' <summary>
    ''' Empties data logs and series only; selected files, selected series, filter and settings stay
    ''' as they are.
    ''' </summary>
    Public Sub clear()
        objDataLogFiles.Clear()
        clearSeries()
    End Sub
    Public Sub clearSeries()
        objGraphSeries.Clear()
    End Sub
    ''' <summary>
    ''' Finds the earliest StartDate among series at the current zoom, starting from a far-future
    ''' sentinel, then passes it through GraphDate.firstInterval for that level. With no matching
    ''' series, the sentinel itself goes to firstInterval.
    ''' </summary>
    Public Function GetLowestDateTime() As Date
        Dim tempDate As New GraphDate()
        Dim intIndex As Integer
        tempDate.graphDate = New Date(2199, 12, 31)
        For intIndex = 0 To objGraphSeries.Count - 1
            If tempDate.graphDate > objGraphSeries(intIndex).StartDate AndAlso intZoomLevel = objGraphSeries(intIndex).ZoomLevel Then tempDate.graphDate = objGraphSeries(intIndex).StartDate
        Next
        Return tempDate.firstInterval(intZoomLevel)
    End Function
    ''' <summary>
    ''' Latest EndDate among series at the current zoom, returned without the firstInterval step
    ''' GetLowestDateTime applies; with no matching series it returns the early sentinel unchanged.
    ''' </summary>
    Public Function getHighestDateTime() As DateTime
        Dim temp As New DateTime(1900, 12, 31)
        Dim intIndex As Integer
        For intIndex = 0 To objGraphSeries.Count - 1
            If temp < objGraphSeries(intIndex).EndDate AndAlso intZoomLevel = objGraphSeries(intIndex).ZoomLevel Then
                temp = objGraphSeries(intIndex).EndDate
            End If
        Next
        Return temp
    End Function
    ''' <summary>
    ''' Serializes in exactly the order LoadFile reads: header, name, zoom, type, dir and the four
    ''' compare flags on separate lines, then four repeated-record sections, each closed by a blank
    ''' line, and finally the filter.
    ''' </summary>
    Public Function toString() As String
        Dim intIndex As Long
        Dim buffer As StringBuilder = New StringBuilder
        ' Preallocates the buffer so large data-log sections don't force repeated growth.
        buffer.Capacity = SoundLog.MAX_CAPACITY
        buffer.Append(SoundLog.HEADER_GRAPH)
        buffer.Append(vbCrLf)
        buffer.Append(strName)
        buffer.Append(vbCrLf)
        buffer.Append(intZoomLevel)
        buffer.Append(vbCrLf)
        buffer.Append(intGraphType)
        buffer.Append(vbCrLf)
        buffer.Append(strDir)
        buffer.Append(vbCrLf)
        buffer.Append(boCompareMinutes)
        buffer.Append(vbCrLf)
        buffer.Append(boCompareHours)
        buffer.Append(vbCrLf)
        buffer.Append(boCompareDays)
        buffer.Append(vbCrLf)
        buffer.Append(boCompareWeeks)
        buffer.Append(vbCrLf)

        ' Each selected file is a header line followed by its value, so LoadFile's loop reads
        ' pairs until a line isn't the header.
        For intIndex = 0 To objSelectedFiles.Count - 1
            buffer.Append(SoundLog.HEADER_SELECTED_FILES)
            buffer.Append(vbCrLf)
            buffer.Append(objSelectedFiles.Item(intIndex).ToString())
            buffer.Append(vbCrLf)
        Next
        ' This blank line ends LoadFile's selected-files loop: that loop consumes the first
        ' non-header line it meets, so without the separator it would swallow the first data-log
        ' header. The blank lines below serve the same role for their sections.
        buffer.Append(vbCrLf)
        For intIndex = 0 To objDataLogFiles.Count - 1
            ' Each data log writes its own record; LoadFile expects HEADER_DATALOG followed by
            ' five lines.
            buffer.Append(objDataLogFiles.Item(intIndex).ToString())
        Next
        buffer.Append(vbCrLf)
        For intIndex = 0 To objSelectedSeries.Count - 1
            buffer.Append(SoundLog.HEADER_SELECTED_SERIES)
            buffer.Append(vbCrLf)
            buffer.Append(objSelectedSeries.Item(intIndex).ToString())
            buffer.Append(vbCrLf)
        Next
        buffer.Append(vbCrLf)
        For intIndex = 0 To objGraphSeries.Count - 1
            ' Uses GetString, not ToString; LoadFile expects each record to be HEADER_GRAPHSERIE
            ' followed by seven lines.
            buffer.Append(objGraphSeries(intIndex).GetString)
        Next
        buffer.Append(vbCrLf)
        ' LoadFile reads HEADER_GRAPH_FILTER straight after the series section's blank line, then
        ' four filter lines.
        buffer.Append(objGraphFilter.toString)
        buffer.Append(vbCrLf)
        Return buffer.ToString()
    End Function
#End Region
#Region "File Methods"
    ''' <summary>
    ''' File.Create overwrites an existing file; FileName changes only after the write, because an
    ''' exception skips the last line.
    ''' </summary>
    Public Sub SaveFile(ByVal filename As String)

        Dim objFileStream As StreamWriter
        ' Created before the Try, so if File.Create throws there is no writer to close.
        objFileStream = New StreamWriter(File.Create(filename, 2))
        Try
            objFileStream.Write(toString())
            objFileStream.Flush()
        Finally
            objFileStream.Close()
        End Try
        Me.FileName = filename
    End Sub
    ''' <summary>
    ''' Reads the layout toString writes, line by line, and turns each caught failure into the
    ''' FileLoadException GraphException builds. A missing line reads as Nothing: the header
    ''' comparisons then just fail, but Split or ToString on it raises NullReferenceException.
    ''' </summary>
    Private Sub LoadFile(ByVal filename As String)
        Dim inStream As StreamReader
        Dim objDatalog As DataLog
        ' This local shadows the field, so the graph's filter is replaced only after all four
        ' filter lines have parsed.
        Dim objGraphFilter As GraphFilter
        Dim objGraphSerie As GraphSerie
        Try
            inStream = New StreamReader(File.OpenRead(filename))
            If inStream.ReadLine = SoundLog.HEADER_GRAPH Then
                strName = inStream.ReadLine()
                ' Text that won't convert to the enum raises InvalidCastException, which is caught
                ' below as a format error.
                intZoomLevel = CType(inStream.ReadLine, ZoomLevel)
                intGraphType = CType(inStream.ReadLine, GraphType)
                strDir = inStream.ReadLine()
                ' Implicit String-to-Boolean conversion; it accepts the True and False text
                ' toString writes.
                boCompareMinutes = inStream.ReadLine()
                boCompareHours = inStream.ReadLine()
                boCompareDays = inStream.ReadLine()
                boCompareWeeks = inStream.ReadLine()

                While inStream.ReadLine = SoundLog.HEADER_SELECTED_FILES
                    SelectedFiles.Add(inStream.ReadLine.ToString)
                End While
                While inStream.ReadLine = SoundLog.HEADER_DATALOG
                    ' VB evaluates arguments left to right, so the four ReadLine calls take the
                    ' next four lines in order; the dates parse with SoundLog's DateTimeFormat as
                    ' format provider.
                    objDatalog = New DataLog(inStream.ReadLine, DateTime.Parse(inStream.ReadLine, FormMain.SoundLog.DateTimeFormat), DateTime.Parse(inStream.ReadLine, FormMain.SoundLog.DateTimeFormat), CType(inStream.ReadLine, Integer))
                    ' The values line is one semicolon-separated list.
                    objDatalog.LoadValues(inStream.ReadLine.Split(";"c))
                    objDataLogFiles.Add(objDatalog)
                End While
                While inStream.ReadLine = SoundLog.HEADER_SELECTED_SERIES
                    SelectedSeries.Add(inStream.ReadLine.ToString)
                End While
                While inStream.ReadLine = SoundLog.HEADER_GRAPHSERIE
                    ' Same left-to-right reading: five lines for the constructor, then one x line
                    ' and one y line.
                    objGraphSerie = New GraphSerie(inStream.ReadLine, inStream.ReadLine, CType(inStream.ReadLine, ZoomLevel), CType(inStream.ReadLine, GraphType), DateTime.Parse(inStream.ReadLine, FormMain.SoundLog.DateTimeFormat))
                    objGraphSerie.LoadXValues(inStream.ReadLine.Split(";"c))
                    objGraphSerie.LoadYValues(inStream.ReadLine.Split(";"c))
                    objGraphSeries.Add(objGraphSerie)
                End While

                If inStream.ReadLine = SoundLog.HEADER_GRAPH_FILTER Then
                    objGraphFilter = New GraphFilter
                    objGraphFilter.FullHourSet = inStream.ReadLine()
                    objGraphFilter.FullDaySet = inStream.ReadLine()
                    objGraphFilter.FullWeekSet = inStream.ReadLine()
                    objGraphFilter.LoadFilters(inStream.ReadLine.Split(";"c))
                    ' Committed only here, after every filter line has been read.
                    Me.objGraphFilter = objGraphFilter
                Else
                    ' A file without the filter header after the series section is treated as a
                    ' format error.
                    Throw New FormatException
                End If

            Else
                Throw New FormatException
            End If
        Catch ex As FormatException
            ' Each catch maps the caught type to a graphMessage and throws the FileLoadException
            ' that GraphException returns.
            Throw GraphException(filename, graphMessage.FormatError)
        Catch ice As InvalidCastException
            Throw GraphException(filename, graphMessage.FormatError)
        Catch exObject As NullReferenceException
            ' A NullReferenceException, as from a truncated file, maps to NotFoundError, which
            ' gets GraphException's Case Else text.
            Throw GraphException(filename, graphMessage.NotFoundError)
        Catch fnf As FileNotFoundException
            ' These three derive from IOException, so they must stay above the IOException catch
            ' or it would take them.
            Throw GraphException(filename, graphMessage.FileNotFoundError)
        Catch dnf As DirectoryNotFoundException
            Throw GraphException(filename, graphMessage.PathNotFoundError)
        Catch ptl As PathTooLongException
            Throw GraphException(filename, graphMessage.PathTooLongError)
        Catch ioe As IOException
            Throw GraphException(filename, graphMessage.IOError)
        Catch ane As ArgumentNullException
            ' Placed above ArgumentException, which it derives from, for the same reason.
            Throw GraphException(filename, graphMessage.FormatError)
        Catch ae As ArgumentException
            Throw GraphException(filename, graphMessage.FormatError)
        Catch sec As System.Security.SecurityException
            Throw GraphException(filename, graphMessage.UnauthError)
        Catch ex As UnauthorizedAccessException
            Throw GraphException(filename, graphMessage.UnauthError)
        Catch aoore As ArgumentOutOfRangeException
            Throw GraphException(filename, graphMessage.FormatError)
        Finally
            ' inStream stays Nothing if opening fails, hence the check; the stream is closed
            ' whether the load succeeded or a rethrow is under way.
            If Not inStream Is Nothing Then inStream.Close()
        End Try

        ' Reached only when no exception left the Try.
        Me.FileName = filename
    End Sub
#End Region
#Region "Build GraphSeries Methods"
    ''' <summary>
    ''' For each data log, adds a minute dB series, filters it, and unless filtering left it with no
    ''' x values, adds average and background series for hours, days and weeks built from it. Series
    ''' are appended to those already stored, so a second call without clearSeries adds a second
    ''' set.
    ''' </summary>
    Public Sub BuildSeries()
        Dim intIndex As Integer
        Dim objGraphSerie As GraphSerie
        For intIndex = 0 To objDataLogFiles.Count - 1
            'build minute values
            objGraphSerie = New GraphSerie(ZoomLevel.Minutes)

            objGraphSerie.SerieType = GraphType.dBGraph
            objGraphSerie.Name = objDataLogFiles(intIndex).Area
            objGraphSerie.reference = objDataLogFiles(intIndex).Reference
            objGraphSerie.StartDate = objDataLogFiles(intIndex).StartPeriod
            objGraphSerie.ySerie = objDataLogFiles(intIndex).dBValueList
            ' Added before useFilter and NoSeries because NoSeries inspects the last stored
            ' series; the stored entry is this same object, so the filter applies to it.
            AddSerie(objGraphSerie)

            objGraphSerie.useFilter(objGraphFilter)
            If Not NoSeries() Then
                'Build the average and background hour values
                objGraphSerie.SerieType = GraphType.AvgGraph
                ' The compare flag for each level is passed through to buildSeries.
                AddSeries(objGraphSerie.buildSeries(ZoomLevel.Hours, CompareHours))
                objGraphSerie.SerieType = GraphType.BackgroundGraph
                AddSeries(objGraphSerie.buildSeries(ZoomLevel.Hours, CompareHours))

                'Build the average and background day values
                objGraphSerie.SerieType = GraphType.AvgGraph
                AddSeries(objGraphSerie.buildSeries(ZoomLevel.Days, CompareDays))
                objGraphSerie.SerieType = GraphType.BackgroundGraph
                AddSeries(objGraphSerie.buildSeries(ZoomLevel.Days, CompareDays))

                'Build the average and background week series
                objGraphSerie.SerieType = GraphType.AvgGraph
                AddSeries(objGraphSerie.buildSeries(ZoomLevel.Weeks, CompareWeeks))
                objGraphSerie.SerieType = GraphType.BackgroundGraph
                AddSeries(objGraphSerie.buildSeries(ZoomLevel.Weeks, CompareWeeks))
                objGraphSerie.SerieType = GraphType.dBGraph
            End If

        Next
    End Sub
    ''' <summary>
    ''' This looks at the series added last, the minute series that the callers have just added. On
    ''' an empty list, indexing it raises ArgumentOutOfRangeException.
    ''' </summary>
    Public Function NoSeries()
        ' No return type is declared, so the Boolean comes back as Object; BuildSeries applies Not
        ' to it late-bound.
        Return objGraphSeries(objGraphSeries.Count - 1).xSerie.Length = 0
    End Function
#End Region
#Region "Funktioner"
    ''' <summary>
    ''' Writes each data log's export to one file in list order; any failure is shown in a message
    ''' box and not passed on, so callers can't tell that an export failed.
    ''' </summary>
    Public Sub ExportDatalogFiles(ByVal filename As String)
        Dim objExport As StreamWriter
        Dim intIndex As Integer
        Try
            objExport = New StreamWriter(File.Create(filename, 2))
            For intIndex = 0 To objDataLogFiles.Count - 1
                objDataLogFiles(intIndex).Export(objExport)
                ' Flushing after each log puts earlier logs on disk even if a later one fails.
                objExport.Flush()
            Next
            objExport.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            ' Closes the writer when an export fails partway; after a normal run it is already
            ' closed.
            If Not objExport Is Nothing Then objExport.Close()
        End Try
    End Sub
#End Region
#Region "Raise Exceptions"
    ''' <summary>
    ''' Builds the exception but doesn't throw it; callers throw it. The texts are Danish user
    ''' messages with the file name, except PathTooLongError's, which leaves it out.
    ''' </summary>
    Private Function GraphException(ByVal fileName As String, ByVal message As graphMessage) As IO.FileLoadException
        Dim strErrormessage As String

        Select Case message
            Case graphMessage.FormatError
                strErrormessage = "Fil: " & fileName & " har et forkert format. Udpeg en anden måledata fil."
            Case graphMessage.FileNotFoundError
                strErrormessage = "Fil: " & fileName & " ikke fundet!"
            Case graphMessage.PathNotFoundError
                strErrormessage = "Fil: " & fileName & " ikke fundet, forket mappe angivelse!"
            Case graphMessage.IOError
                strErrormessage = "Kan ikke åbne filen: " & fileName
            Case graphMessage.PathTooLongError
                strErrormessage = "Filnavn og mappe angivelse er forlang"
            Case graphMessage.UnauthError
                strErrormessage = "Du har ikke rettigheder til denne fil: " & fileName
            Case Else
                strErrormessage = "datalogMessage ikke fundet!"
        End Select
        Return New IO.FileLoadException(strErrormessage)
    End Function
#End Region
End Class
#End Region
