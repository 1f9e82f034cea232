Partial Class FormGraph
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GraphMenu As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemShowAll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemShowHours As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemShowDays As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemShowWeeks As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemShowdBGraph As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemShowAvgGraph As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemShowBackGraph As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemClose As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemShowPrint As System.Windows.Forms.MenuItem
    Friend WithEvents SaveFileDialogGraph As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemGraphSeries As System.Windows.Forms.MenuItem
    Friend WithEvents ChartSound As Dundas.Charting.WinControl.Chart
    Friend WithEvents MenuItemExport As System.Windows.Forms.MenuItem
    Friend WithEvents SaveFileDialogExport As System.Windows.Forms.SaveFileDialog

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGraph))
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Me.GraphMenu = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItemSave = New System.Windows.Forms.MenuItem
        Me.MenuItemClose = New System.Windows.Forms.MenuItem
        Me.MenuItemExport = New System.Windows.Forms.MenuItem
        Me.MenuItemShowPrint = New System.Windows.Forms.MenuItem
        Me.MenuItemPrint = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItemShowAll = New System.Windows.Forms.MenuItem
        Me.MenuItemShowHours = New System.Windows.Forms.MenuItem
        Me.MenuItemShowDays = New System.Windows.Forms.MenuItem
        Me.MenuItemShowWeeks = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItemShowdBGraph = New System.Windows.Forms.MenuItem
        Me.MenuItemShowAvgGraph = New System.Windows.Forms.MenuItem
        Me.MenuItemShowBackGraph = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItemGraphSeries = New System.Windows.Forms.MenuItem
        Me.SaveFileDialogGraph = New System.Windows.Forms.SaveFileDialog
        Me.ChartSound = New Dundas.Charting.WinControl.Chart
        Me.SaveFileDialogExport = New System.Windows.Forms.SaveFileDialog
        CType(Me.ChartSound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GraphMenu
        '
        Me.GraphMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem4})
        Me.GraphMenu.RightToLeft = CType(resources.GetObject("GraphMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemSave, Me.MenuItemClose, Me.MenuItemExport, Me.MenuItem3, Me.MenuItemShowPrint, Me.MenuItemPrint})
        Me.MenuItem1.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Enabled = CType(resources.GetObject("MenuItemSave.Enabled"), Boolean)
        Me.MenuItemSave.Index = 0
        Me.MenuItemSave.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItemSave.Shortcut = CType(resources.GetObject("MenuItemSave.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemSave.ShowShortcut = CType(resources.GetObject("MenuItemSave.ShowShortcut"), Boolean)
        Me.MenuItemSave.Text = resources.GetString("MenuItemSave.Text")
        Me.MenuItemSave.Visible = CType(resources.GetObject("MenuItemSave.Visible"), Boolean)
        '
        'MenuItemClose
        '
        Me.MenuItemClose.Enabled = CType(resources.GetObject("MenuItemClose.Enabled"), Boolean)
        Me.MenuItemClose.Index = 1
        Me.MenuItemClose.MergeOrder = 1
        Me.MenuItemClose.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItemClose.Shortcut = CType(resources.GetObject("MenuItemClose.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemClose.ShowShortcut = CType(resources.GetObject("MenuItemClose.ShowShortcut"), Boolean)
        Me.MenuItemClose.Text = resources.GetString("MenuItemClose.Text")
        Me.MenuItemClose.Visible = CType(resources.GetObject("MenuItemClose.Visible"), Boolean)
        '
        'MenuItemExport
        '
        Me.MenuItemExport.Enabled = CType(resources.GetObject("MenuItemExport.Enabled"), Boolean)
        Me.MenuItemExport.Index = 2
        Me.MenuItemExport.MergeOrder = 2
        Me.MenuItemExport.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItemExport.Shortcut = CType(resources.GetObject("MenuItemExport.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemExport.ShowShortcut = CType(resources.GetObject("MenuItemExport.ShowShortcut"), Boolean)
        Me.MenuItemExport.Text = resources.GetString("MenuItemExport.Text")
        Me.MenuItemExport.Visible = CType(resources.GetObject("MenuItemExport.Visible"), Boolean)
        '
        'MenuItemShowPrint
        '
        Me.MenuItemShowPrint.Enabled = CType(resources.GetObject("MenuItemShowPrint.Enabled"), Boolean)
        Me.MenuItemShowPrint.Index = 4
        Me.MenuItemShowPrint.MergeOrder = 2
        Me.MenuItemShowPrint.Shortcut = CType(resources.GetObject("MenuItemShowPrint.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemShowPrint.ShowShortcut = CType(resources.GetObject("MenuItemShowPrint.ShowShortcut"), Boolean)
        Me.MenuItemShowPrint.Text = resources.GetString("MenuItemShowPrint.Text")
        Me.MenuItemShowPrint.Visible = CType(resources.GetObject("MenuItemShowPrint.Visible"), Boolean)
        '
        'MenuItemPrint
        '
        Me.MenuItemPrint.Enabled = CType(resources.GetObject("MenuItemPrint.Enabled"), Boolean)
        Me.MenuItemPrint.Index = 5
        Me.MenuItemPrint.MergeOrder = 2
        Me.MenuItemPrint.Shortcut = CType(resources.GetObject("MenuItemPrint.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPrint.ShowShortcut = CType(resources.GetObject("MenuItemPrint.ShowShortcut"), Boolean)
        Me.MenuItemPrint.Text = resources.GetString("MenuItemPrint.Text")
        Me.MenuItemPrint.Visible = CType(resources.GetObject("MenuItemPrint.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 3
        Me.MenuItem3.MergeOrder = 2
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemShowAll, Me.MenuItemShowHours, Me.MenuItemShowDays, Me.MenuItemShowWeeks, Me.MenuItem8, Me.MenuItemShowdBGraph, Me.MenuItemShowAvgGraph, Me.MenuItemShowBackGraph, Me.MenuItem2, Me.MenuItemGraphSeries})
        Me.MenuItem4.MergeOrder = 1
        Me.MenuItem4.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'MenuItemShowAll
        '
        Me.MenuItemShowAll.Enabled = CType(resources.GetObject("MenuItemShowAll.Enabled"), Boolean)
        Me.MenuItemShowAll.Index = 0
        Me.MenuItemShowAll.Shortcut = CType(resources.GetObject("MenuItemShowAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemShowAll.ShowShortcut = CType(resources.GetObject("MenuItemShowAll.ShowShortcut"), Boolean)
        Me.MenuItemShowAll.Text = resources.GetString("MenuItemShowAll.Text")
        Me.MenuItemShowAll.Visible = CType(resources.GetObject("MenuItemShowAll.Visible"), Boolean)
        '
        'MenuItemShowHours
        '
        Me.MenuItemShowHours.Enabled = CType(resources.GetObject("MenuItemShowHours.Enabled"), Boolean)
        Me.MenuItemShowHours.Index = 1
        Me.MenuItemShowHours.Shortcut = CType(resources.GetObject("MenuItemShowHours.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemShowHours.ShowShortcut = CType(resources.GetObject("MenuItemShowHours.ShowShortcut"), Boolean)
        Me.MenuItemShowHours.Text = resources.GetString("MenuItemShowHours.Text")
        Me.MenuItemShowHours.Visible = CType(resources.GetObject("MenuItemShowHours.Visible"), Boolean)
        '
        'MenuItemShowDays
        '
        Me.MenuItemShowDays.Enabled = CType(resources.GetObject("MenuItemShowDays.Enabled"), Boolean)
        Me.MenuItemShowDays.Index = 2
        Me.MenuItemShowDays.Shortcut = CType(resources.GetObject("MenuItemShowDays.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemShowDays.ShowShortcut = CType(resources.GetObject("MenuItemShowDays.ShowShortcut"), Boolean)
        Me.MenuItemShowDays.Text = resources.GetString("MenuItemShowDays.Text")
        Me.MenuItemShowDays.Visible = CType(resources.GetObject("MenuItemShowDays.Visible"), Boolean)
        '
        'MenuItemShowWeeks
        '
        Me.MenuItemShowWeeks.Enabled = CType(resources.GetObject("MenuItemShowWeeks.Enabled"), Boolean)
        Me.MenuItemShowWeeks.Index = 3
        Me.MenuItemShowWeeks.Shortcut = CType(resources.GetObject("MenuItemShowWeeks.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemShowWeeks.ShowShortcut = CType(resources.GetObject("MenuItemShowWeeks.ShowShortcut"), Boolean)
        Me.MenuItemShowWeeks.Text = resources.GetString("MenuItemShowWeeks.Text")
        Me.MenuItemShowWeeks.Visible = CType(resources.GetObject("MenuItemShowWeeks.Visible"), Boolean)
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = CType(resources.GetObject("MenuItem8.Enabled"), Boolean)
        Me.MenuItem8.Index = 4
        Me.MenuItem8.Shortcut = CType(resources.GetObject("MenuItem8.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem8.ShowShortcut = CType(resources.GetObject("MenuItem8.ShowShortcut"), Boolean)
        Me.MenuItem8.Text = resources.GetString("MenuItem8.Text")
        Me.MenuItem8.Visible = CType(resources.GetObject("MenuItem8.Visible"), Boolean)
        '
        'MenuItemShowdBGraph
        '
        Me.MenuItemShowdBGraph.Checked = True
        Me.MenuItemShowdBGraph.Enabled = CType(resources.GetObject("MenuItemShowdBGraph.Enabled"), Boolean)
        Me.MenuItemShowdBGraph.Index = 5
        Me.MenuItemShowdBGraph.Shortcut = CType(resources.GetObject("MenuItemShowdBGraph.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemShowdBGraph.ShowShortcut = CType(resources.GetObject("MenuItemShowdBGraph.ShowShortcut"), Boolean)
        Me.MenuItemShowdBGraph.Text = resources.GetString("MenuItemShowdBGraph.Text")
        Me.MenuItemShowdBGraph.Visible = CType(resources.GetObject("MenuItemShowdBGraph.Visible"), Boolean)
        '
        'MenuItemShowAvgGraph
        '
        Me.MenuItemShowAvgGraph.Enabled = CType(resources.GetObject("MenuItemShowAvgGraph.Enabled"), Boolean)
        Me.MenuItemShowAvgGraph.Index = 6
        Me.MenuItemShowAvgGraph.Shortcut = CType(resources.GetObject("MenuItemShowAvgGraph.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemShowAvgGraph.ShowShortcut = CType(resources.GetObject("MenuItemShowAvgGraph.ShowShortcut"), Boolean)
        Me.MenuItemShowAvgGraph.Text = resources.GetString("MenuItemShowAvgGraph.Text")
        Me.MenuItemShowAvgGraph.Visible = CType(resources.GetObject("MenuItemShowAvgGraph.Visible"), Boolean)
        '
        'MenuItemShowBackGraph
        '
        Me.MenuItemShowBackGraph.Enabled = CType(resources.GetObject("MenuItemShowBackGraph.Enabled"), Boolean)
        Me.MenuItemShowBackGraph.Index = 7
        Me.MenuItemShowBackGraph.Shortcut = CType(resources.GetObject("MenuItemShowBackGraph.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemShowBackGraph.ShowShortcut = CType(resources.GetObject("MenuItemShowBackGraph.ShowShortcut"), Boolean)
        Me.MenuItemShowBackGraph.Text = resources.GetString("MenuItemShowBackGraph.Text")
        Me.MenuItemShowBackGraph.Visible = CType(resources.GetObject("MenuItemShowBackGraph.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 8
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'MenuItemGraphSeries
        '
        Me.MenuItemGraphSeries.Enabled = CType(resources.GetObject("MenuItemGraphSeries.Enabled"), Boolean)
        Me.MenuItemGraphSeries.Index = 9
        Me.MenuItemGraphSeries.Shortcut = CType(resources.GetObject("MenuItemGraphSeries.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGraphSeries.ShowShortcut = CType(resources.GetObject("MenuItemGraphSeries.ShowShortcut"), Boolean)
        Me.MenuItemGraphSeries.Text = resources.GetString("MenuItemGraphSeries.Text")
        Me.MenuItemGraphSeries.Visible = CType(resources.GetObject("MenuItemGraphSeries.Visible"), Boolean)
        '
        'SaveFileDialogGraph
        '
        Me.SaveFileDialogGraph.FileName = "doc1"
        Me.SaveFileDialogGraph.Filter = resources.GetString("SaveFileDialogGraph.Filter")
        Me.SaveFileDialogGraph.Title = resources.GetString("SaveFileDialogGraph.Title")
        '
        'ChartSound
        '
        Me.ChartSound.AccessibleDescription = resources.GetString("ChartSound.AccessibleDescription")
        Me.ChartSound.AccessibleName = resources.GetString("ChartSound.AccessibleName")
        Me.ChartSound.Anchor = CType(resources.GetObject("ChartSound.Anchor"), System.Windows.Forms.AnchorStyles)
        ChartArea1.AxisX.LabelStyle.Interval = 0
        ChartArea1.AxisX.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX.MajorGrid.Interval = 0
        ChartArea1.AxisX.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX.MajorTickMark.Interval = 0
        ChartArea1.AxisX.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX2.LabelStyle.Interval = 0
        ChartArea1.AxisX2.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX2.MajorGrid.Interval = 0
        ChartArea1.AxisX2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX2.MajorTickMark.Interval = 0
        ChartArea1.AxisX2.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY.LabelStyle.Interval = 0
        ChartArea1.AxisY.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY.MajorGrid.Interval = 0
        ChartArea1.AxisY.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY.MajorTickMark.Interval = 0
        ChartArea1.AxisY.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY2.LabelStyle.Interval = 0
        ChartArea1.AxisY2.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY2.MajorGrid.Interval = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY2.MajorTickMark.Interval = 0
        ChartArea1.AxisY2.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Number
        ChartArea1.InnerPlotPosition.Auto = False
        ChartArea1.InnerPlotPosition.Height = 100
        ChartArea1.InnerPlotPosition.Width = 100
        ChartArea1.Name = "Chart Area 1"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 94
        ChartArea1.Position.Width = 71.26333!
        ChartArea1.Position.X = 3
        ChartArea1.Position.Y = 3
        Me.ChartSound.ChartAreas.Add(ChartArea1)
        Me.ChartSound.Dock = CType(resources.GetObject("ChartSound.Dock"), System.Windows.Forms.DockStyle)
        Me.ChartSound.Enabled = CType(resources.GetObject("ChartSound.Enabled"), Boolean)
        Me.ChartSound.ImeMode = CType(resources.GetObject("ChartSound.ImeMode"), System.Windows.Forms.ImeMode)
        Legend1.Name = "Default"
        Me.ChartSound.Legends.Add(Legend1)
        Me.ChartSound.Location = CType(resources.GetObject("ChartSound.Location"), System.Drawing.Point)
        Me.ChartSound.Name = "ChartSound"
        Me.ChartSound.RightToLeft = CType(resources.GetObject("ChartSound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ChartSound.Size = CType(resources.GetObject("ChartSound.Size"), System.Drawing.Size)
        Me.ChartSound.TabIndex = CType(resources.GetObject("ChartSound.TabIndex"), Integer)
        Me.ChartSound.Text = resources.GetString("ChartSound.Text")
        Me.ChartSound.Visible = CType(resources.GetObject("ChartSound.Visible"), Boolean)
        '
        'SaveFileDialogExport
        '
        Me.SaveFileDialogExport.FileName = "doc1"
        Me.SaveFileDialogExport.Filter = resources.GetString("SaveFileDialogExport.Filter")
        Me.SaveFileDialogExport.Title = resources.GetString("SaveFileDialogExport.Title")
        '
        'FormGraph
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ChartSound)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.GraphMenu
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormGraph"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.ChartSound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
