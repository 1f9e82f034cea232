' A toolbar window that drives the chart of an owning FormGraph. Each button click sets the
' graph's compare flags, or its zoom level and graph type, and then asks the owner to rebuild the
' chart, redraw it and update its menu check marks. The compare state is kept locally so that the
' Compare button's pushed state can be restored on load. The handlers dereference the owner, so
' the constructor that takes a FormGraph must be used.
Imports System.Threading


Partial Public Class FormGraphSelector

    Private boCompare As Boolean
    Private objFormGraph As FormGraph

    Public Sub New()
        MyBase.New()

        ' The UI culture is set from the stored locale before InitializeComponent, so that
        ' designer-loaded resources are resolved for that culture.
        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(FormMain.SoundLog.RegLocale)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByRef ownerGraph As FormGraph)

        ' Runs the parameterless constructor first, so the culture and components are set up
        ' before the owner is stored.
        MyClass.New()

        objFormGraph = ownerGraph

    End Sub

    Public Property compare() As Boolean
        Get
            Return boCompare
        End Get
        Set(ByVal Value As Boolean)
            boCompare = Value
        End Set
    End Property

    Private Sub FormGraphSelector_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the compare property before the form is shown, or the button starts unpushed.
        ToolBarButtonCompare.Pushed = boCompare
    End Sub


    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' The cases are button positions, so reordering the toolbar changes the mapping. Any other
        ' index leaves the settings unchanged but still triggers the refresh below.
        Select Case ToolBar1.Buttons.IndexOf(e.Button)
            Case 0
                ' One flag switches day, hour and week comparison together. The series are cleared
                ' and rebuilt so they reflect it.
                boCompare = ToolBarButtonCompare.Pushed
                objFormGraph.Graph.CompareDays = boCompare
                objFormGraph.Graph.CompareHours = boCompare
                objFormGraph.Graph.CompareWeeks = boCompare
                objFormGraph.Graph.clearSeries()
                objFormGraph.Graph.BuildSeries()
            Case 5
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Minutes
                objFormGraph.Graph.DisplayType = Graph.GraphType.dBGraph
            Case 9
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Hours
                objFormGraph.Graph.DisplayType = Graph.GraphType.dBGraph
            Case 10
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Hours
                objFormGraph.Graph.DisplayType = Graph.GraphType.AvgGraph
            Case 11
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Hours
                objFormGraph.Graph.DisplayType = Graph.GraphType.BackgroundGraph
            Case 13
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Days
                objFormGraph.Graph.DisplayType = Graph.GraphType.dBGraph
            Case 14
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Days
                objFormGraph.Graph.DisplayType = Graph.GraphType.AvgGraph
            Case 15
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Days
                objFormGraph.Graph.DisplayType = Graph.GraphType.BackgroundGraph
            Case 17
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Weeks
                objFormGraph.Graph.DisplayType = Graph.GraphType.dBGraph
            Case 18
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Weeks
                objFormGraph.Graph.DisplayType = Graph.GraphType.AvgGraph
            Case 19
                objFormGraph.Graph.DisplayLevel = Graph.ZoomLevel.Weeks
                objFormGraph.Graph.DisplayType = Graph.GraphType.BackgroundGraph
        End Select

        ' The chart is reinitialised for the current level on every click, even when the level is
        ' unchanged.
        objFormGraph.InitChart(objFormGraph.Graph.DisplayLevel)
        objFormGraph.display()
        objFormGraph.SetMenuCheckMarks()

    End Sub

    Private Sub FormGraphSelector_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Tells the owner that the selector is no longer open.
        objFormGraph.SelectorActive = False
    End Sub
End Class
