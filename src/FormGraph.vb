' Shows a sound-level graph in an MDI child window: a chart of dB(A) series whose time axis, zoom
' window and label format follow the graph's zoom level and display type. Each menu action first
' changes Graph.DisplayLevel or DisplayType. It then runs InitChart to choose the axis intervals
' into private fields, display to apply them to the chart and bind the series through
' displaySeries, and SetMenuCheckMarks to show the new state in the menus. InitText loads the
' localized texts for the registered locale and redraws. A companion selector window is opened on
' first activation, brought back in front on later ones, and closed with this window or reopened
' when InitText runs again.
Option Explicit On 
Imports Dundas.Charting.WinControl

Partial Public Class FormGraph

    ''' <summary>
    ''' Builds a window for a new Graph and already runs InitText here, which sets the texts and
    ''' draws the chart once before Load draws again.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        objGraph = New Graph

        'Initialize language text depending of Locale.
        InitText()

    End Sub

    ''' <summary>
    ''' Opens a window for a graph built from fileName; unlike the parameterless constructor it
    ''' leaves the texts and the first drawing to FormGraph_Load.
    ''' </summary>
    Public Sub New(ByVal fileName As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        objGraph = New Graph(fileName)
    End Sub

#Region "PrivateVariables"
    ''' <summary>
    ''' The graph being shown; every drawing and menu step reads its DisplayLevel, DisplayType and
    ''' series from here.
    ''' </summary>
    Private objGraph As Graph
    ''' <summary>
    ''' The selector window; it is only created by showSelector and is meaningful only while
    ''' SelectorActive is True.
    ''' </summary>
    Private objFormGraphSelector As FormGraphSelector
    Private boChanged As Boolean
    Private dateStartDateTime As Date

    'Chart area variables
    Private sngLabelInterval As Single
    ''' <summary>
    ''' These interval fields are Single, because InitChart stores fractions such as 1/7 and 5/60
    ''' that an Integer would round to 0.
    ''' </summary>
    Private sngLabelIntervalOffset As Single
    Private sngMajorTickIntervalOffset As Single
    Private sngMajorInterval As Single
    Private sngMajorIntervalOffset As Single
    Private sngMinorInterval As Single
    Private strLabelStyle As String
    Private strChartTitle As String
    ''' <summary>
    ''' Width of the visible time window in units of enumIntervalType, as display uses it for the
    ''' zoom, the view size and the cursor interval.
    ''' </summary>
    Private sngViewSize As Single
    ''' <summary>
    ''' Becomes AxisX.Margin in display: InitChart sets it False for the dB line graph and True for
    ''' the column graphs.
    ''' </summary>
    Private boMargin As Boolean
    ''' <summary>
    ''' Unit for the label, tick, grid, zoom, scroll and cursor intervals on the X axis; for example
    ''' Hours makes an interval of 5/60 mean five minutes.
    ''' </summary>
    Private enumIntervalType As DateTimeIntervalType
    ''' <summary>
    ''' Unit of the three interval offsets: Number while the offsets are zero, Hours when InitChart
    ''' shifts ticks, grid and labels by one hour.
    ''' </summary>
    Private enumIntervalOffsetType As DateTimeIntervalType
    Private enumViewSizeType As DateTimeIntervalType
    Private enumAggLevel As Graph.ZoomLevel
    Private strNewGraphText As String
    Private strGraphWindowText As String
    Private boSelectorActive As Boolean
#End Region

#Region "PublicProperties"
    ''' <summary>
    ''' Replacing the graph does not redraw; run InitChart with its DisplayLevel and then display
    ''' afterwards.
    ''' </summary>
    Public Property Graph() As Graph
        Get
            Return objGraph
        End Get
        Set(ByVal Value As Graph)
            objGraph = Value
        End Set
    End Property
    ''' <summary>
    ''' Set True by showSelector; InitText, the Enter/Activated handler and Closing read it to
    ''' reopen, bring forward or close the selector instead of opening another one.
    ''' </summary>
    Public Property SelectorActive() As Boolean
        Get
            Return boSelectorActive
        End Get
        Set(ByVal Value As Boolean)
            boSelectorActive = Value
        End Set
    End Property
#End Region

#Region "PrivateMethods"
    ''' <summary>
    ''' Chooses the X-axis interval settings for a zoom level and stores them in the private fields
    ''' that display reads, so it has to run before display whenever the level or the display type
    ''' changes. The dB line graph and the column graphs get separate tables because they differ in
    ''' margin and view size.
    ''' </summary>
    Public Sub InitChart(ByVal ChartAggregationLevel As Graph.ZoomLevel)
        'Default values
        sngMajorIntervalOffset = 0
        sngMajorTickIntervalOffset = 0
        sngLabelIntervalOffset = 0
        enumIntervalOffsetType = DateTimeIntervalType.Number
        ' The title is taken again on each call, so a renamed graph shows its new name on the next
        ' display.
        strChartTitle = objGraph.GraphName

        Select Case Me.Graph.DisplayType
            Case Graph.GraphType.dBGraph
                boMargin = False
                ' Each case sets the label interval, major and minor interval, interval type, view
                ' size and label style; a level outside these four leaves the previous values in
                ' place.
                Select Case ChartAggregationLevel
                    Case Graph.ZoomLevel.Minutes
                        ' Minutes: a major tick every minute, a minor line every quarter minute
                        ' (1/4 = 15 seconds), a label every 2 minutes and 6 minutes visible, with
                        ' labels in general date and short time format ("g").
                        sngLabelInterval = 2
                        sngMajorInterval = 1
                        sngMinorInterval = sngMajorInterval / 4
                        enumIntervalType = DateTimeIntervalType.Minutes
                        sngViewSize = 6 '6
                        strLabelStyle = "g"
                    Case Graph.ZoomLevel.Hours
                        sngLabelInterval = 1
                        sngMajorInterval = 1
                        sngMinorInterval = sngMajorInterval / 12
                        enumIntervalType = DateTimeIntervalType.Hours
                        ' This assignment replaces the 1 set above, so labels come every 5/60 hour
                        ' = 5 minutes, matching the minor grid of 1/12 hour; labels use the short
                        ' time format ("t").
                        sngLabelInterval = 5 / 60
                        sngViewSize = 1 ' 1 dagar
                        strLabelStyle = "t"
                    Case Graph.ZoomLevel.Days
                        sngMajorInterval = 1
                        enumIntervalType = DateTimeIntervalType.Days
                        ' With Days as the unit, 1/7 of a day is about 3.4 hours between minor
                        ' lines and between labels, which show the full weekday name ("dddd").
                        sngMinorInterval = 1 / 7
                        sngLabelInterval = 1 / 7
                        sngViewSize = 1 ' 1 vecka
                        strLabelStyle = "dddd"
                        ' The one-hour offsets move the major ticks, the major grid and the labels
                        ' one hour past each day boundary.
                        sngMajorIntervalOffset = 1
                        sngMajorTickIntervalOffset = 1
                        sngLabelIntervalOffset = 1
                        enumIntervalOffsetType = DateTimeIntervalType.Hours
                    ' Weeks still counts in days: a label and a major tick per day, a minor line
                    ' every 1/7 day and four days visible, with labels in long date format ("D").
                    Case Graph.ZoomLevel.Weeks
                        sngLabelInterval = 1
                        sngMajorInterval = 1
                        sngMinorInterval = sngMajorInterval / 7
                        enumIntervalType = DateTimeIntervalType.Days
                        sngViewSize = 4
                        strLabelStyle = "D"
                        sngMajorIntervalOffset = 1
                        sngMajorTickIntervalOffset = 1
                        sngLabelIntervalOffset = 1
                        enumIntervalOffsetType = DateTimeIntervalType.Hours
                End Select
            Case Else
                ' The column graphs (average and background, see displaySeries) get an axis
                ' margin.
                boMargin = True

                Select Case ChartAggregationLevel
                    Case Graph.ZoomLevel.Minutes
                        ' Minutes here: a label every 1/2 minute = 30 seconds, a minor line every
                        ' 1/12 minute = 5 seconds, one minute visible at a time.
                        sngLabelInterval = 1 / 2
                        sngMajorInterval = 1
                        sngMinorInterval = sngMajorInterval / 12
                        enumIntervalType = DateTimeIntervalType.Minutes
                        sngViewSize = 1 ' 1 timme
                        strLabelStyle = "g"
                    Case Graph.ZoomLevel.Hours
                        sngMajorInterval = 1
                        sngMinorInterval = 1 / 12
                        enumIntervalType = DateTimeIntervalType.Hours
                        sngLabelInterval = 5 / 60
                        ' Half an hour is visible, with a label and a minor line every 5 minutes
                        ' (5/60 and 1/12 of an hour).
                        sngViewSize = 1 / 2 ' 12 timmar
                        strLabelStyle = "t"
                    Case Graph.ZoomLevel.Days
                        sngMajorInterval = 1
                        sngMinorInterval = sngMajorInterval / 7
                        enumIntervalType = DateTimeIntervalType.Days
                        sngLabelInterval = 1 / 7
                        sngViewSize = 1 ' 1 vecka
                        strLabelStyle = "dddd"
                        sngMajorIntervalOffset = 1
                        sngMajorTickIntervalOffset = 1
                        sngLabelIntervalOffset = 1
                        enumIntervalOffsetType = DateTimeIntervalType.Hours
                    Case Graph.ZoomLevel.Weeks
                        sngLabelInterval = 1
                        sngMajorInterval = 1
                        sngMinorInterval = sngMajorInterval / 7
                        enumIntervalType = DateTimeIntervalType.Days
                        ' Same as the dB weeks case except that two days are visible instead of
                        ' four.
                        sngViewSize = 2
                        strLabelStyle = "D"
                        sngMajorIntervalOffset = 1
                        sngMajorTickIntervalOffset = 1
                        sngLabelIntervalOffset = 1
                        enumIntervalOffsetType = DateTimeIntervalType.Hours
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the chart's series from the graph. It clears them, then adds one chart series for
    ''' each graph series whose SerieType equals DisplayType and binds its points. dateOffset and
    ''' GraphFilter go to xSerieSplit only at a level whose Compare flag is set; otherwise the
    ''' series' own xSerie is used. Y values come from ySerie in every case.
    ''' </summary>
    Public Sub displaySeries(ByVal dateOffset As Date)
        'Ta bort alla "Serier" i Chart componenten
        ChartSound.Series.Clear()

        Dim i As Integer
        Dim iChartSeries As Integer = 0

        'Skapa "Serier" i chart komponenten och lägg till data från "Serier" i grafen
        For i = 0 To objGraph.GraphSeries.Count - 1
            Dim aChartSeries As New Series

            ' The legend name is the 1-based position among the shown series plus the series text;
            ' for example, the third shown series gets "3: " in front even if it is graph series
            ' 5.
            aChartSeries.Name = CStr(iChartSeries + 1) & ": " & objGraph.GraphSeries.Item(i).ToString
            aChartSeries.BorderWidth = 2
            'Visa endast valt seriertyp
            If Me.Graph.DisplayType = objGraph.GraphSeries.Item(i).SerieType Then

                'Bestäm grafikstil
                Select Case Me.Graph.DisplayType
                    Case Graph.GraphType.dBGraph
                        aChartSeries.ChartType = "Line"
                    Case Graph.GraphType.AvgGraph
                        aChartSeries.ChartType = "Column"
                    Case Graph.GraphType.BackgroundGraph
                        aChartSeries.ChartType = "Column"
                End Select

                ' The chart holds only the series that match DisplayType, so its indexes run apart
                ' from i. iChartSeries counts the added series and is what Series(...) below must
                ' use; indexing by i would miss or overrun once a series is skipped.
                ChartSound.Series.Add(aChartSeries)

                'Bestäm zoomnivå
                Select Case objGraph.DisplayLevel
                    ' Chooses the X values: xSerieSplit in compare mode at this level, plain
                    ' xSerie otherwise. A level outside these four cases leaves the added series
                    ' without points.
                    Case Graph.ZoomLevel.Minutes
                        If objGraph.CompareMinutes Then
                            ' DataBindXY takes the X values as one enumerable and the Y values as
                            ' an array of enumerables, here an array with ySerie as its single
                            ' element.
                            ChartSound.Series(iChartSeries).Points.DataBindXY(CType(objGraph.GraphSeries.Item(i).xSerieSplit(dateOffset, objGraph.GraphFilter), System.Collections.IEnumerable), New System.Collections.IEnumerable() {CType(objGraph.GraphSeries.Item(i).ySerie, System.Collections.IEnumerable)})
                        Else
                            ChartSound.Series(iChartSeries).Points.DataBindXY(CType(objGraph.GraphSeries.Item(i).xSerie, System.Collections.IEnumerable), New System.Collections.IEnumerable() {CType(objGraph.GraphSeries.Item(i).ySerie, System.Collections.IEnumerable)})
                        End If
                    Case Graph.ZoomLevel.Hours
                        If objGraph.CompareHours Then
                            ChartSound.Series(iChartSeries).Points.DataBindXY(CType(objGraph.GraphSeries.Item(i).xSerieSplit(dateOffset, objGraph.GraphFilter), System.Collections.IEnumerable), New System.Collections.IEnumerable() {CType(objGraph.GraphSeries.Item(i).ySerie, System.Collections.IEnumerable)})
                        Else
                            ChartSound.Series(iChartSeries).Points.DataBindXY(CType(objGraph.GraphSeries.Item(i).xSerie, System.Collections.IEnumerable), New System.Collections.IEnumerable() {CType(objGraph.GraphSeries.Item(i).ySerie, System.Collections.IEnumerable)})
                        End If
                    Case Graph.ZoomLevel.Days
                        If objGraph.CompareDays Then
                            ChartSound.Series(iChartSeries).Points.DataBindXY(CType(objGraph.GraphSeries.Item(i).xSerieSplit(dateOffset, objGraph.GraphFilter), System.Collections.IEnumerable), New System.Collections.IEnumerable() {CType(objGraph.GraphSeries.Item(i).ySerie, System.Collections.IEnumerable)})
                        Else
                            ChartSound.Series(iChartSeries).Points.DataBindXY(CType(objGraph.GraphSeries.Item(i).xSerie, System.Collections.IEnumerable), New System.Collections.IEnumerable() {CType(objGraph.GraphSeries.Item(i).ySerie, System.Collections.IEnumerable)})
                        End If
                    Case Graph.ZoomLevel.Weeks
                        If objGraph.CompareWeeks Then
                            ChartSound.Series(iChartSeries).Points.DataBindXY(CType(objGraph.GraphSeries.Item(i).xSerieSplit(dateOffset, objGraph.GraphFilter), System.Collections.IEnumerable), New System.Collections.IEnumerable() {CType(objGraph.GraphSeries.Item(i).ySerie, System.Collections.IEnumerable)})
                        Else
                            ChartSound.Series(iChartSeries).Points.DataBindXY(CType(objGraph.GraphSeries.Item(i).xSerie, System.Collections.IEnumerable), New System.Collections.IEnumerable() {CType(objGraph.GraphSeries.Item(i).ySerie, System.Collections.IEnumerable)})
                        End If
                End Select
                ' Advance only after a series is added, so iChartSeries stays equal to the index
                ' of the next chart series.
                iChartSeries = iChartSeries + 1
            End If

        Next

    End Sub

    ''' <summary>
    ''' Applies the fields chosen by InitChart to the first chart area, sets the axes, the zoom
    ''' window and the title, then fills the series and sets the window title. It reads those fields
    ''' but never chooses them, so a change of level shows correctly only after InitChart.
    ''' </summary>
    Public Sub display()
        Dim objDate As New GraphDate
        Dim objDateLast As New GraphDate

        'Set value for first and last date in graph 
        objDate.graphDate = objGraph.GetLowestDateTime()
        objDateLast.graphDate = objGraph.getHighestDateTime()

        'Sätt standardvärde på diagramområdets placering i form
        ChartSound.ChartAreas(0).Position.Auto = False
        ChartSound.ChartAreas(0).Position.X = 0
        ChartSound.ChartAreas(0).Position.Y = 0
        ChartSound.ChartAreas(0).Position.Width = 100
        ChartSound.ChartAreas(0).Position.Height = 100
        ChartSound.ChartAreas(0).InnerPlotPosition.Auto = False
        ChartSound.ChartAreas(0).InnerPlotPosition.X = 10
        ChartSound.ChartAreas(0).InnerPlotPosition.Y = 10
        ChartSound.ChartAreas(0).InnerPlotPosition.Width = 80
        ChartSound.ChartAreas(0).InnerPlotPosition.Height = 80

        ' Default values regardless of ZoomLevel
        ChartSound.ChartAreas(0).AxisY.Title = "dB(A)"
        ChartSound.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Center
        ' The Y range comes from the graph, so all series share one fixed dB(A) scale instead of
        ' an automatic one.
        ChartSound.ChartAreas(0).AxisY.Minimum = objGraph.minYValue
        ChartSound.ChartAreas(0).AxisY.Maximum = objGraph.maxYValue
        ' X positions are OLE Automation dates (days as a Double), hence ToOADate.
        ChartSound.ChartAreas(0).AxisX.Minimum = objDate.firstInterval(objGraph.DisplayLevel, objGraph.DisplayType).ToOADate
        ChartSound.ChartAreas(0).AxisX.LabelStyle.Format = strLabelStyle
        ChartSound.ChartAreas(0).AxisX.LabelsAutoFit = False
        ChartSound.ChartAreas(0).AxisX.LabelStyle.Font = New Font("Arial", 8)
        ChartSound.ChartAreas(0).AxisY.LabelStyle.OffsetLabels = False
        ChartSound.ChartAreas(0).AxisY.LabelsAutoFit = False
        ChartSound.ChartAreas(0).AxisY.LabelStyle.Font = New Font("Arial", 8)

        'End of default values

        ChartSound.ChartAreas(0).AxisX.LabelStyle.Interval = sngLabelInterval
        ChartSound.ChartAreas(0).AxisX.LabelStyle.IntervalType = enumIntervalType
        ChartSound.ChartAreas(0).AxisX.LabelStyle.IntervalOffset = sngLabelIntervalOffset
        ChartSound.ChartAreas(0).AxisX.LabelStyle.IntervalOffsetType = enumIntervalOffsetType
        ChartSound.ChartAreas(0).AxisX.MajorTickMark.Interval = sngMajorInterval
        ChartSound.ChartAreas(0).AxisX.MajorTickMark.IntervalType = enumIntervalType
        ChartSound.ChartAreas(0).AxisX.MajorTickMark.IntervalOffset = sngMajorIntervalOffset
        ChartSound.ChartAreas(0).AxisX.MajorTickMark.IntervalOffsetType = enumIntervalOffsetType
        ChartSound.ChartAreas(0).AxisX.MajorGrid.Interval = sngMajorInterval
        ChartSound.ChartAreas(0).AxisX.MajorGrid.IntervalType = enumIntervalType
        ChartSound.ChartAreas(0).AxisX.MajorGrid.IntervalOffset = sngMajorIntervalOffset
        ChartSound.ChartAreas(0).AxisX.MajorGrid.IntervalOffsetType = enumIntervalOffsetType
        ChartSound.ChartAreas(0).AxisX.MinorGrid.Interval = sngMinorInterval
        ChartSound.ChartAreas(0).AxisX.MinorGrid.IntervalType = enumIntervalType
        ChartSound.ChartAreas(0).AxisX.MinorGrid.IntervalOffset = sngMajorIntervalOffset
        ChartSound.ChartAreas(0).AxisX.MinorGrid.IntervalOffsetType = enumIntervalOffsetType
        ChartSound.ChartAreas(0).AxisX.MinorGrid.LineStyle = ChartDashStyle.Dot
        ChartSound.ChartAreas(0).AxisX.MinorGrid.LineColor = Color.DarkGray

        ' Y minor grid lines every 2 dB(A).
        ChartSound.ChartAreas(0).AxisY.MinorGrid.Interval = 2
        ChartSound.ChartAreas(0).AxisY.MinorGrid.LineStyle = ChartDashStyle.Dot
        ChartSound.ChartAreas(0).AxisY.MinorGrid.LineColor = Color.DarkGray

        'Bestäm diagramtitel
        ChartSound.Title = strChartTitle
        ChartSound.TitleFont = New Font("Times New Roman", 12, FontStyle.Regular)

        ' Opens the view at the first interval with a width of sngViewSize units, for example six
        ' minutes for the dB graph at Minutes.
        ChartSound.ChartAreas(0).AxisX.View.Zoom(objDate.firstInterval(objGraph.DisplayLevel, objGraph.DisplayType).ToOADate, sngViewSize, enumIntervalType)
        ChartSound.ChartAreas(0).AxisX.View.Position = objDate.firstInterval(objGraph.DisplayLevel, objGraph.DisplayType).ToOADate
        ChartSound.ChartAreas(0).AxisX.View.SmallScrollSize = sngViewSize
        ' One scroll step equals the minor grid interval, for example 5 minutes at Hours.
        ChartSound.ChartAreas(0).AxisX.View.SmallScrollSize = sngMinorInterval
        ChartSound.ChartAreas(0).AxisX.View.SmallScrollSizeType = enumIntervalType
        ChartSound.ChartAreas(0).AxisX.View.Zoomable = True
        ChartSound.ChartAreas(0).AxisX.View.Size = sngViewSize
        ChartSound.ChartAreas(0).AxisX.View.SizeType = enumIntervalType
        ' User cursor and selection are off, so the visible window moves only through the
        ' scrollbar's small-scroll buttons set below.
        ChartSound.ChartAreas(0).CursorX.UserEnabled = False
        ChartSound.ChartAreas(0).CursorX.UserSelection = False

        ChartSound.ChartAreas(0).CursorX.Interval = sngViewSize
        ChartSound.ChartAreas(0).CursorX.IntervalType = enumIntervalType
        ChartSound.ChartAreas(0).AxisX.ScrollBar.Buttons = ScrollBarButtonStyle.SmallScroll

        ChartSound.ChartAreas(0).AxisX.Margin = boMargin

        ' Series are bound last, after the axes are set, with the lowest date as the split offset
        ' for compare mode.
        displaySeries(objGraph.GetLowestDateTime())

        'Visa legend
        ChartSound.Legends(0).DockToChartArea = "Chart Area 1"
        ChartSound.Legends(0).DockInsideChartArea = True

        'Sätt fönsterrubrik till grafens namn
        Me.Text = strGraphWindowText & " [" & objGraph.FileName & "]"
    End Sub

    ''' <summary>
    ''' Shows the graph's level and type in the menus, with one level item and one type item
    ''' checked. The dB graph item is enabled only at the Minutes level, and the average and
    ''' background items only at the other levels. This matches the level handlers, which switch the
    ''' display type to one allowed at the new level.
    ''' </summary>
    Public Sub SetMenuCheckMarks()
        'Set check marks
        MenuItemShowAll.Checked = False
        MenuItemShowHours.Checked = False
        MenuItemShowDays.Checked = False
        MenuItemShowWeeks.Checked = False

        Select Case objGraph.DisplayLevel
            Case Graph.ZoomLevel.Minutes
                MenuItemShowAll.Checked = True
                MenuItemShowdBGraph.Enabled = True
                MenuItemShowAvgGraph.Enabled = False
                MenuItemShowBackGraph.Enabled = False
            Case Graph.ZoomLevel.Hours
                MenuItemShowHours.Checked = True
                MenuItemShowdBGraph.Enabled = False
                MenuItemShowAvgGraph.Enabled = True
                MenuItemShowBackGraph.Enabled = True
            Case Graph.ZoomLevel.Days
                MenuItemShowDays.Checked = True
                MenuItemShowdBGraph.Enabled = False
                MenuItemShowAvgGraph.Enabled = True
                MenuItemShowBackGraph.Enabled = True
            Case Graph.ZoomLevel.Weeks
                MenuItemShowWeeks.Checked = True
                MenuItemShowdBGraph.Enabled = False
                MenuItemShowAvgGraph.Enabled = True
                MenuItemShowBackGraph.Enabled = True
        End Select

        MenuItemShowdBGraph.Checked = False
        MenuItemShowAvgGraph.Checked = False
        MenuItemShowBackGraph.Checked = False

        Select Case objGraph.DisplayType
            Case Graph.GraphType.dBGraph
                MenuItemShowdBGraph.Checked = True
            Case Graph.GraphType.AvgGraph
                MenuItemShowAvgGraph.Checked = True
            Case Graph.GraphType.BackgroundGraph
                MenuItemShowBackGraph.Checked = True
        End Select
        ' The menu state has changed, so the MDI parent's merged menu is rebuilt to show it.
        MergeMenusAgain()
    End Sub

    ''' <summary>
    ''' Mono builds the MDI parent's merged menu once, from copies of the parent's and this
    ''' window's menu items, when this window is first activated; the copies do not follow later
    ''' changes of Checked, Enabled or Text. Merging both menus into it again brings it up to date.
    ''' Mono paints the menu bar with the merged menu at each change, even while another window
    ''' is the active one; setting a text again has it paint the active window's menu bar.
    ''' </summary>
    Private Sub MergeMenusAgain()
        If Me.IsMdiChild Then
            Me.MergedMenu.MenuItems.Clear()
            Me.MergedMenu.MergeMenu(Me.MdiParent.Menu)
            Me.MergedMenu.MergeMenu(Me.Menu)
            Me.MergedMenu.MenuItems(0).Text = Me.MergedMenu.MenuItems(0).Text
        End If
    End Sub

    ''' <summary>
    ''' Switches the current thread's UI culture to the registered locale, reloads every menu and
    ''' dialog text from the form's resources, then redraws. It runs from the constructor and from
    ''' Load, and it is public so it can run again after a locale change.
    ''' </summary>
    Public Sub InitText()
        ' ResourceManager picks resources for CurrentUICulture, so the culture must be set before
        ' the lookups below; the setting also stays in effect for the rest of this thread.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(FormMain.SoundLog.RegLocale)
        ' Looks up strings by key in FormGraph's resources; GetString returns Nothing for a key it
        ' cannot find.
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGraph))

        MenuItem1.Text = resources.GetString("MenuItem1.Text")
        MenuItemSave.Text = resources.GetString("MenuItemSave.Text")
        MenuItemClose.Text = resources.GetString("MenuItemClose.Text")
        MenuItemShowPrint.Text = resources.GetString("MenuItemShowPrint.Text")
        MenuItemPrint.Text = resources.GetString("MenuItemPrint.Text")
        MenuItem3.Text = resources.GetString("MenuItem3.Text")
        MenuItem4.Text = resources.GetString("MenuItem4.Text")
        MenuItemShowAll.Text = resources.GetString("MenuItemShowAll.Text")
        MenuItemShowHours.Text = resources.GetString("MenuItemShowHours.Text")
        MenuItemShowDays.Text = resources.GetString("MenuItemShowDays.Text")
        MenuItemShowWeeks.Text = resources.GetString("MenuItemShowWeeks.Text")
        MenuItem8.Text = resources.GetString("MenuItem8.Text")
        MenuItemShowdBGraph.Text = resources.GetString("MenuItemShowdBGraph.Text")
        MenuItemShowAvgGraph.Text = resources.GetString("MenuItemShowAvgGraph.Text")
        MenuItemShowBackGraph.Text = resources.GetString("MenuItemShowBackGraph.Text")
        MenuItem2.Text = resources.GetString("MenuItem2.Text")
        MenuItemGraphSeries.Text = resources.GetString("MenuItemGraphSeries.Text")
        MenuItemExport.Text = resources.GetString("MenuItemExport.Text")
        SaveFileDialogGraph.Title = resources.GetString("SaveFileDialogGraph.Title")

        ChartSound.Text = resources.GetString("ChartSound.Text")
        Me.Text = resources.GetString("$this.Text")

        ' Both texts are kept for later; display uses GraphWindowText for the window title.
        strNewGraphText = resources.GetString("NewGraphText")
        strGraphWindowText = resources.GetString("GraphWindowText")


        'Uppdatera display
        InitChart(objGraph.DisplayLevel)
        display()

        'Uppdatera selector om den är aktiverad
        If SelectorActive Then
            objFormGraphSelector.Close()
            showSelector()
        End If
        MergeMenusAgain()

    End Sub

    ''' <summary>
    ''' The selector becomes an MDI child of this window's parent, next to this window;
    ''' SelectorActive is set so later activations do not open a second one.
    ''' </summary>
    Public Sub showSelector()
        objFormGraphSelector = New FormGraphSelector(Me)
        objFormGraphSelector.MdiParent = Me.ParentForm
        objFormGraphSelector.StartPosition = FormStartPosition.CenterParent
        objFormGraphSelector.Show()
        SelectorActive = True

    End Sub
#End Region

#Region "PrivateEvents"

    ''' <summary>
    ''' The Minutes level always shows the dB line graph, the only type SetMenuCheckMarks enables
    ''' there.
    ''' </summary>
    Private Sub MenuItemShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShowAll.Click
        objGraph.DisplayLevel = Graph.ZoomLevel.Minutes

        'Set display type (Avg / dBA / baggrund)
        If objGraph.DisplayType <> Graph.GraphType.dBGraph Then
            objGraph.DisplayType = Graph.GraphType.dBGraph
        End If

        InitChart(objGraph.DisplayLevel)
        display()

        SetMenuCheckMarks()
    End Sub

    ''' <summary>
    ''' At the Hours level the dB type is swapped for the average graph because its menu item is
    ''' disabled there; average and background stay as chosen.
    ''' </summary>
    Private Sub MenuItemShowHours_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShowHours.Click
        objGraph.DisplayLevel = Graph.ZoomLevel.Hours

        'Set display type (Avg / dBA / baggrund)
        If objGraph.DisplayType = Graph.GraphType.dBGraph Then
            objGraph.DisplayType = Graph.GraphType.AvgGraph
        End If

        InitChart(objGraph.DisplayLevel)
        display()

        SetMenuCheckMarks()
    End Sub

    ''' <summary>
    ''' Same flow as Hours, for the Days level.
    ''' </summary>
    Private Sub MenuItemShowDays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShowDays.Click
        objGraph.DisplayLevel = Graph.ZoomLevel.Days

        'Set display type (Avg / dBA / baggrund)
        If objGraph.DisplayType = Graph.GraphType.dBGraph Then
            objGraph.DisplayType = Graph.GraphType.AvgGraph
        End If

        InitChart(objGraph.DisplayLevel)
        display()

        SetMenuCheckMarks()
    End Sub

    ''' <summary>
    ''' Same flow as Hours, for the Weeks level.
    ''' </summary>
    Private Sub MenuItemShowWeeks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShowWeeks.Click
        objGraph.DisplayLevel = Graph.ZoomLevel.Weeks

        'Set display type (Avg / dBA / baggrund)
        If objGraph.DisplayType = Graph.GraphType.dBGraph Then
            objGraph.DisplayType = Graph.GraphType.AvgGraph
        End If

        InitChart(objGraph.DisplayLevel)
        display()

        SetMenuCheckMarks()
    End Sub

    ''' <summary>
    ''' Changes only the type and keeps the level; SetMenuCheckMarks enables this item only at
    ''' Minutes.
    ''' </summary>
    Private Sub MenuItemShowdBGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShowdBGraph.Click
        objGraph.DisplayType = Graph.GraphType.dBGraph
        InitChart(objGraph.DisplayLevel)
        display()
        SetMenuCheckMarks()
    End Sub
    ''' <summary>
    ''' Changes only the type; this item is enabled at every level except Minutes.
    ''' </summary>
    Private Sub MenuItemShowAvgGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShowAvgGraph.Click
        objGraph.DisplayType = Graph.GraphType.AvgGraph
        InitChart(objGraph.DisplayLevel)
        display()
        SetMenuCheckMarks()
    End Sub

    ''' <summary>
    ''' Changes only the type; this item is enabled at every level except Minutes.
    ''' </summary>
    Private Sub MenuItemShowBackGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShowBackGraph.Click
        objGraph.DisplayType = Graph.GraphType.BackgroundGraph
        InitChart(objGraph.DisplayLevel)
        display()
        SetMenuCheckMarks()
    End Sub

    ''' <summary>
    ''' No closes without saving, Yes runs the save dialog and then closes, even if that dialog is
    ''' cancelled, and Cancel keeps the window open.
    ''' </summary>
    Private Sub MenuItemClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemClose.Click
        'Save?
        Dim answer As DialogResult = Message.Show(Message.Text.SaveOkCancel)
        If answer = DialogResult.No Then
            Me.Close()
        ElseIf answer = DialogResult.Yes Then
            MenuItemSave_Click(sender, e)
            Me.Close()
        End If
    End Sub

    Private Sub MenuItemShowPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemShowPrint.Click
        'Set landscape orientation of print preview output
        ChartSound.Printing.PrintDocument.DefaultPageSettings.Landscape = True
        ChartSound.Printing.PrintPreview()
    End Sub

    Private Sub MenuItemPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPrint.Click
        ' A failed print shows its message in a box titled Print instead of ending the program;
        ' only SystemException is caught.
        Try
            ChartSound.Printing.Print(True)
        Catch exc As SystemException
            MessageBox.Show(exc.Message, "Print")
        End Try
    End Sub

    ''' <summary>
    ''' Offers the graph's Name as the file name in the registered graph folder and saves only on
    ''' OK; the chart and the window title are rebuilt either way.
    ''' </summary>
    Private Sub MenuItemSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSave.Click
        'Spara fil
        SaveFileDialogGraph.InitialDirectory = FormMain.SoundLog.RegGraphPath

        ' The filter has the form "label (*ext)|*ext", so an extension of .x gives "SoundLog Graf
        ' (*.x)|*.x".
        SaveFileDialogGraph.Filter = "SoundLog Graf (*" & FormMain.SoundLog.FileGraphExtention & ")|*" & FormMain.SoundLog.FileGraphExtention
        SaveFileDialogGraph.FileName = objGraph.Name
        ' AddExtension appends the filter's extension when the user types a name without one.
        SaveFileDialogGraph.AddExtension = True
        If SaveFileDialogGraph.ShowDialog() = DialogResult.OK Then
            objGraph.SaveFile(SaveFileDialogGraph.FileName)
        End If
        display()
    End Sub

    Private Sub MenuItemGraphSeries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGraphSeries.Click
        Dim objFormGraphSeries As FormGraphWizard
        ' The wizard gets objGraph itself at its Setup step; on OK the menus and the chart are
        ' refreshed from that graph.
        objFormGraphSeries = New FormGraphWizard(objGraph, FormGraphWizard.WizardStep.Setup)

        If objFormGraphSeries.ShowDialog() = DialogResult.OK Then
            'Set check marks
            SetMenuCheckMarks()

            'Uppdatera display
            InitChart(objGraph.DisplayLevel)
            enumAggLevel = objGraph.DisplayLevel
            display()

            'Set check marks
            SetMenuCheckMarks()
        End If
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
        ' disposed here after its result is read.
        objFormGraphSeries.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the texts, draws at the graph's current level and shows the state in the menus; for the
    ''' constructor with a file name this is the first drawing.
    ''' </summary>
    Private Sub FormGraph_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initialize text
        InitText()

        InitChart(objGraph.DisplayLevel)
        display()
        SetMenuCheckMarks()
    End Sub

    Private Sub FormGraph_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter, MyBase.Activated
        ' Opens the selector on first entry; SelectorActive keeps later entries from stacking more
        ' selectors. Mono raises Activated, not Enter, for an MDI child, and keeps no MDI child
        ' topmost, so the open selector is brought back in front once this window is on top.
        If Not SelectorActive Then
            showSelector()
        Else
            BeginInvoke(New MethodInvoker(AddressOf objFormGraphSelector.BringToFront))
        End If
    End Sub

    ''' <summary>
    ''' Closes the selector together with this window so it does not stay open without its graph.
    ''' </summary>
    Private Sub FormGraph_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If SelectorActive Then
            objFormGraphSelector.Close()
        End If
    End Sub

    ''' <summary>
    ''' Exports the graph's datalog data to a CSV file, named by default after the graph and placed
    ''' in the registered datalog folder.
    ''' </summary>
    Private Sub MenuItemExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExport.Click

        Dim strExportFile As String = objGraph.Name & FormMain.SoundLog.ExportExtention

        SaveFileDialogExport.InitialDirectory = FormMain.SoundLog.RegDatalogPath

        SaveFileDialogExport.Filter = "CSV (*" & FormMain.SoundLog.ExportExtention & ")|*" & FormMain.SoundLog.ExportExtention
        SaveFileDialogExport.FileName = strExportFile
        SaveFileDialogExport.AddExtension = True
        If SaveFileDialogExport.ShowDialog() = DialogResult.OK Then
            ' Add cursor WaitCursor
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            objGraph.ExportDatalogFiles(SaveFileDialogExport.FileName)

            ' Add cursor Default
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If

    End Sub

#End Region
End Class
