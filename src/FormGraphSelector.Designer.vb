Partial Public Class FormGraphSelector
    Inherits System.Windows.Forms.Form
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButtonCompare As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHeadGraph As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHeadAvg As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHeadBack As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHeadMin As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonMinGraph As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonMinAvg As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonMinBack As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHeadHour As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHourGraph As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHourAvg As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHourBack As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHeadDay As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonDayGraph As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonDayAvg As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonDayBack As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHeadWeek As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonWeekGraph As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonWeekAvg As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonWeekBack As System.Windows.Forms.ToolBarButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGraphSelector))
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButtonCompare = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHeadGraph = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHeadAvg = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHeadBack = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHeadMin = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonMinGraph = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonMinAvg = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonMinBack = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHeadHour = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHourGraph = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHourAvg = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHourBack = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHeadDay = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonDayGraph = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonDayAvg = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonDayBack = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHeadWeek = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonWeekGraph = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonWeekAvg = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonWeekBack = New System.Windows.Forms.ToolBarButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.AccessibleDescription = resources.GetString("ToolBar1.AccessibleDescription")
        Me.ToolBar1.AccessibleName = resources.GetString("ToolBar1.AccessibleName")
        Me.ToolBar1.Anchor = CType(resources.GetObject("ToolBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = CType(resources.GetObject("ToolBar1.Appearance"), System.Windows.Forms.ToolBarAppearance)
        Me.ToolBar1.AutoSize = CType(resources.GetObject("ToolBar1.AutoSize"), Boolean)
        Me.ToolBar1.BackgroundImage = CType(resources.GetObject("ToolBar1.BackgroundImage"), System.Drawing.Image)
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButtonCompare, Me.ToolBarButtonHeadGraph, Me.ToolBarButtonHeadAvg, Me.ToolBarButtonHeadBack, Me.ToolBarButtonHeadMin, Me.ToolBarButtonMinGraph, Me.ToolBarButtonMinAvg, Me.ToolBarButtonMinBack, Me.ToolBarButtonHeadHour, Me.ToolBarButtonHourGraph, Me.ToolBarButtonHourAvg, Me.ToolBarButtonHourBack, Me.ToolBarButtonHeadDay, Me.ToolBarButtonDayGraph, Me.ToolBarButtonDayAvg, Me.ToolBarButtonDayBack, Me.ToolBarButtonHeadWeek, Me.ToolBarButtonWeekGraph, Me.ToolBarButtonWeekAvg, Me.ToolBarButtonWeekBack})
        Me.ToolBar1.ButtonSize = CType(resources.GetObject("ToolBar1.ButtonSize"), System.Drawing.Size)
        Me.ToolBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = CType(resources.GetObject("ToolBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.ToolBar1.DropDownArrows = CType(resources.GetObject("ToolBar1.DropDownArrows"), Boolean)
        Me.ToolBar1.Enabled = CType(resources.GetObject("ToolBar1.Enabled"), Boolean)
        Me.ToolBar1.Font = CType(resources.GetObject("ToolBar1.Font"), System.Drawing.Font)
        Me.ToolBar1.ImeMode = CType(resources.GetObject("ToolBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ToolBar1.Location = CType(resources.GetObject("ToolBar1.Location"), System.Drawing.Point)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.RightToLeft = CType(resources.GetObject("ToolBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ToolBar1.ShowToolTips = CType(resources.GetObject("ToolBar1.ShowToolTips"), Boolean)
        Me.ToolBar1.Size = CType(resources.GetObject("ToolBar1.Size"), System.Drawing.Size)
        Me.ToolBar1.TabIndex = CType(resources.GetObject("ToolBar1.TabIndex"), Integer)
        Me.ToolBar1.TextAlign = CType(resources.GetObject("ToolBar1.TextAlign"), System.Windows.Forms.ToolBarTextAlign)
        Me.ToolBar1.Visible = CType(resources.GetObject("ToolBar1.Visible"), Boolean)
        Me.ToolBar1.Wrappable = CType(resources.GetObject("ToolBar1.Wrappable"), Boolean)
        '
        'ToolBarButtonCompare
        '
        Me.ToolBarButtonCompare.Enabled = CType(resources.GetObject("ToolBarButtonCompare.Enabled"), Boolean)
        Me.ToolBarButtonCompare.ImageIndex = CType(resources.GetObject("ToolBarButtonCompare.ImageIndex"), Integer)
        Me.ToolBarButtonCompare.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonCompare.Text = resources.GetString("ToolBarButtonCompare.Text")
        Me.ToolBarButtonCompare.ToolTipText = resources.GetString("ToolBarButtonCompare.ToolTipText")
        Me.ToolBarButtonCompare.Visible = CType(resources.GetObject("ToolBarButtonCompare.Visible"), Boolean)
        '
        'ToolBarButtonHeadGraph
        '
        Me.ToolBarButtonHeadGraph.Enabled = CType(resources.GetObject("ToolBarButtonHeadGraph.Enabled"), Boolean)
        Me.ToolBarButtonHeadGraph.ImageIndex = CType(resources.GetObject("ToolBarButtonHeadGraph.ImageIndex"), Integer)
        Me.ToolBarButtonHeadGraph.PartialPush = True
        Me.ToolBarButtonHeadGraph.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonHeadGraph.Text = resources.GetString("ToolBarButtonHeadGraph.Text")
        Me.ToolBarButtonHeadGraph.ToolTipText = resources.GetString("ToolBarButtonHeadGraph.ToolTipText")
        Me.ToolBarButtonHeadGraph.Visible = CType(resources.GetObject("ToolBarButtonHeadGraph.Visible"), Boolean)
        '
        'ToolBarButtonHeadAvg
        '
        Me.ToolBarButtonHeadAvg.Enabled = CType(resources.GetObject("ToolBarButtonHeadAvg.Enabled"), Boolean)
        Me.ToolBarButtonHeadAvg.ImageIndex = CType(resources.GetObject("ToolBarButtonHeadAvg.ImageIndex"), Integer)
        Me.ToolBarButtonHeadAvg.Text = resources.GetString("ToolBarButtonHeadAvg.Text")
        Me.ToolBarButtonHeadAvg.ToolTipText = resources.GetString("ToolBarButtonHeadAvg.ToolTipText")
        Me.ToolBarButtonHeadAvg.Visible = CType(resources.GetObject("ToolBarButtonHeadAvg.Visible"), Boolean)
        '
        'ToolBarButtonHeadBack
        '
        Me.ToolBarButtonHeadBack.Enabled = CType(resources.GetObject("ToolBarButtonHeadBack.Enabled"), Boolean)
        Me.ToolBarButtonHeadBack.ImageIndex = CType(resources.GetObject("ToolBarButtonHeadBack.ImageIndex"), Integer)
        Me.ToolBarButtonHeadBack.Text = resources.GetString("ToolBarButtonHeadBack.Text")
        Me.ToolBarButtonHeadBack.ToolTipText = resources.GetString("ToolBarButtonHeadBack.ToolTipText")
        Me.ToolBarButtonHeadBack.Visible = CType(resources.GetObject("ToolBarButtonHeadBack.Visible"), Boolean)
        '
        'ToolBarButtonHeadMin
        '
        Me.ToolBarButtonHeadMin.Enabled = CType(resources.GetObject("ToolBarButtonHeadMin.Enabled"), Boolean)
        Me.ToolBarButtonHeadMin.ImageIndex = CType(resources.GetObject("ToolBarButtonHeadMin.ImageIndex"), Integer)
        Me.ToolBarButtonHeadMin.Text = resources.GetString("ToolBarButtonHeadMin.Text")
        Me.ToolBarButtonHeadMin.ToolTipText = resources.GetString("ToolBarButtonHeadMin.ToolTipText")
        Me.ToolBarButtonHeadMin.Visible = CType(resources.GetObject("ToolBarButtonHeadMin.Visible"), Boolean)
        '
        'ToolBarButtonMinGraph
        '
        Me.ToolBarButtonMinGraph.Enabled = CType(resources.GetObject("ToolBarButtonMinGraph.Enabled"), Boolean)
        Me.ToolBarButtonMinGraph.ImageIndex = CType(resources.GetObject("ToolBarButtonMinGraph.ImageIndex"), Integer)
        Me.ToolBarButtonMinGraph.PartialPush = True
        Me.ToolBarButtonMinGraph.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonMinGraph.Text = resources.GetString("ToolBarButtonMinGraph.Text")
        Me.ToolBarButtonMinGraph.ToolTipText = resources.GetString("ToolBarButtonMinGraph.ToolTipText")
        Me.ToolBarButtonMinGraph.Visible = CType(resources.GetObject("ToolBarButtonMinGraph.Visible"), Boolean)
        '
        'ToolBarButtonMinAvg
        '
        Me.ToolBarButtonMinAvg.Enabled = CType(resources.GetObject("ToolBarButtonMinAvg.Enabled"), Boolean)
        Me.ToolBarButtonMinAvg.ImageIndex = CType(resources.GetObject("ToolBarButtonMinAvg.ImageIndex"), Integer)
        Me.ToolBarButtonMinAvg.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonMinAvg.Text = resources.GetString("ToolBarButtonMinAvg.Text")
        Me.ToolBarButtonMinAvg.ToolTipText = resources.GetString("ToolBarButtonMinAvg.ToolTipText")
        Me.ToolBarButtonMinAvg.Visible = CType(resources.GetObject("ToolBarButtonMinAvg.Visible"), Boolean)
        '
        'ToolBarButtonMinBack
        '
        Me.ToolBarButtonMinBack.Enabled = CType(resources.GetObject("ToolBarButtonMinBack.Enabled"), Boolean)
        Me.ToolBarButtonMinBack.ImageIndex = CType(resources.GetObject("ToolBarButtonMinBack.ImageIndex"), Integer)
        Me.ToolBarButtonMinBack.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonMinBack.Text = resources.GetString("ToolBarButtonMinBack.Text")
        Me.ToolBarButtonMinBack.ToolTipText = resources.GetString("ToolBarButtonMinBack.ToolTipText")
        Me.ToolBarButtonMinBack.Visible = CType(resources.GetObject("ToolBarButtonMinBack.Visible"), Boolean)
        '
        'ToolBarButtonHeadHour
        '
        Me.ToolBarButtonHeadHour.Enabled = CType(resources.GetObject("ToolBarButtonHeadHour.Enabled"), Boolean)
        Me.ToolBarButtonHeadHour.ImageIndex = CType(resources.GetObject("ToolBarButtonHeadHour.ImageIndex"), Integer)
        Me.ToolBarButtonHeadHour.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonHeadHour.Text = resources.GetString("ToolBarButtonHeadHour.Text")
        Me.ToolBarButtonHeadHour.ToolTipText = resources.GetString("ToolBarButtonHeadHour.ToolTipText")
        Me.ToolBarButtonHeadHour.Visible = CType(resources.GetObject("ToolBarButtonHeadHour.Visible"), Boolean)
        '
        'ToolBarButtonHourGraph
        '
        Me.ToolBarButtonHourGraph.Enabled = CType(resources.GetObject("ToolBarButtonHourGraph.Enabled"), Boolean)
        Me.ToolBarButtonHourGraph.ImageIndex = CType(resources.GetObject("ToolBarButtonHourGraph.ImageIndex"), Integer)
        Me.ToolBarButtonHourGraph.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonHourGraph.Text = resources.GetString("ToolBarButtonHourGraph.Text")
        Me.ToolBarButtonHourGraph.ToolTipText = resources.GetString("ToolBarButtonHourGraph.ToolTipText")
        Me.ToolBarButtonHourGraph.Visible = CType(resources.GetObject("ToolBarButtonHourGraph.Visible"), Boolean)
        '
        'ToolBarButtonHourAvg
        '
        Me.ToolBarButtonHourAvg.Enabled = CType(resources.GetObject("ToolBarButtonHourAvg.Enabled"), Boolean)
        Me.ToolBarButtonHourAvg.ImageIndex = CType(resources.GetObject("ToolBarButtonHourAvg.ImageIndex"), Integer)
        Me.ToolBarButtonHourAvg.PartialPush = True
        Me.ToolBarButtonHourAvg.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonHourAvg.Text = resources.GetString("ToolBarButtonHourAvg.Text")
        Me.ToolBarButtonHourAvg.ToolTipText = resources.GetString("ToolBarButtonHourAvg.ToolTipText")
        Me.ToolBarButtonHourAvg.Visible = CType(resources.GetObject("ToolBarButtonHourAvg.Visible"), Boolean)
        '
        'ToolBarButtonHourBack
        '
        Me.ToolBarButtonHourBack.Enabled = CType(resources.GetObject("ToolBarButtonHourBack.Enabled"), Boolean)
        Me.ToolBarButtonHourBack.ImageIndex = CType(resources.GetObject("ToolBarButtonHourBack.ImageIndex"), Integer)
        Me.ToolBarButtonHourBack.PartialPush = True
        Me.ToolBarButtonHourBack.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonHourBack.Text = resources.GetString("ToolBarButtonHourBack.Text")
        Me.ToolBarButtonHourBack.ToolTipText = resources.GetString("ToolBarButtonHourBack.ToolTipText")
        Me.ToolBarButtonHourBack.Visible = CType(resources.GetObject("ToolBarButtonHourBack.Visible"), Boolean)
        '
        'ToolBarButtonHeadDay
        '
        Me.ToolBarButtonHeadDay.Enabled = CType(resources.GetObject("ToolBarButtonHeadDay.Enabled"), Boolean)
        Me.ToolBarButtonHeadDay.ImageIndex = CType(resources.GetObject("ToolBarButtonHeadDay.ImageIndex"), Integer)
        Me.ToolBarButtonHeadDay.Text = resources.GetString("ToolBarButtonHeadDay.Text")
        Me.ToolBarButtonHeadDay.ToolTipText = resources.GetString("ToolBarButtonHeadDay.ToolTipText")
        Me.ToolBarButtonHeadDay.Visible = CType(resources.GetObject("ToolBarButtonHeadDay.Visible"), Boolean)
        '
        'ToolBarButtonDayGraph
        '
        Me.ToolBarButtonDayGraph.Enabled = CType(resources.GetObject("ToolBarButtonDayGraph.Enabled"), Boolean)
        Me.ToolBarButtonDayGraph.ImageIndex = CType(resources.GetObject("ToolBarButtonDayGraph.ImageIndex"), Integer)
        Me.ToolBarButtonDayGraph.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonDayGraph.Text = resources.GetString("ToolBarButtonDayGraph.Text")
        Me.ToolBarButtonDayGraph.ToolTipText = resources.GetString("ToolBarButtonDayGraph.ToolTipText")
        Me.ToolBarButtonDayGraph.Visible = CType(resources.GetObject("ToolBarButtonDayGraph.Visible"), Boolean)
        '
        'ToolBarButtonDayAvg
        '
        Me.ToolBarButtonDayAvg.Enabled = CType(resources.GetObject("ToolBarButtonDayAvg.Enabled"), Boolean)
        Me.ToolBarButtonDayAvg.ImageIndex = CType(resources.GetObject("ToolBarButtonDayAvg.ImageIndex"), Integer)
        Me.ToolBarButtonDayAvg.PartialPush = True
        Me.ToolBarButtonDayAvg.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonDayAvg.Text = resources.GetString("ToolBarButtonDayAvg.Text")
        Me.ToolBarButtonDayAvg.ToolTipText = resources.GetString("ToolBarButtonDayAvg.ToolTipText")
        Me.ToolBarButtonDayAvg.Visible = CType(resources.GetObject("ToolBarButtonDayAvg.Visible"), Boolean)
        '
        'ToolBarButtonDayBack
        '
        Me.ToolBarButtonDayBack.Enabled = CType(resources.GetObject("ToolBarButtonDayBack.Enabled"), Boolean)
        Me.ToolBarButtonDayBack.ImageIndex = CType(resources.GetObject("ToolBarButtonDayBack.ImageIndex"), Integer)
        Me.ToolBarButtonDayBack.PartialPush = True
        Me.ToolBarButtonDayBack.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonDayBack.Text = resources.GetString("ToolBarButtonDayBack.Text")
        Me.ToolBarButtonDayBack.ToolTipText = resources.GetString("ToolBarButtonDayBack.ToolTipText")
        Me.ToolBarButtonDayBack.Visible = CType(resources.GetObject("ToolBarButtonDayBack.Visible"), Boolean)
        '
        'ToolBarButtonHeadWeek
        '
        Me.ToolBarButtonHeadWeek.Enabled = CType(resources.GetObject("ToolBarButtonHeadWeek.Enabled"), Boolean)
        Me.ToolBarButtonHeadWeek.ImageIndex = CType(resources.GetObject("ToolBarButtonHeadWeek.ImageIndex"), Integer)
        Me.ToolBarButtonHeadWeek.Text = resources.GetString("ToolBarButtonHeadWeek.Text")
        Me.ToolBarButtonHeadWeek.ToolTipText = resources.GetString("ToolBarButtonHeadWeek.ToolTipText")
        Me.ToolBarButtonHeadWeek.Visible = CType(resources.GetObject("ToolBarButtonHeadWeek.Visible"), Boolean)
        '
        'ToolBarButtonWeekGraph
        '
        Me.ToolBarButtonWeekGraph.Enabled = CType(resources.GetObject("ToolBarButtonWeekGraph.Enabled"), Boolean)
        Me.ToolBarButtonWeekGraph.ImageIndex = CType(resources.GetObject("ToolBarButtonWeekGraph.ImageIndex"), Integer)
        Me.ToolBarButtonWeekGraph.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonWeekGraph.Text = resources.GetString("ToolBarButtonWeekGraph.Text")
        Me.ToolBarButtonWeekGraph.ToolTipText = resources.GetString("ToolBarButtonWeekGraph.ToolTipText")
        Me.ToolBarButtonWeekGraph.Visible = CType(resources.GetObject("ToolBarButtonWeekGraph.Visible"), Boolean)
        '
        'ToolBarButtonWeekAvg
        '
        Me.ToolBarButtonWeekAvg.Enabled = CType(resources.GetObject("ToolBarButtonWeekAvg.Enabled"), Boolean)
        Me.ToolBarButtonWeekAvg.ImageIndex = CType(resources.GetObject("ToolBarButtonWeekAvg.ImageIndex"), Integer)
        Me.ToolBarButtonWeekAvg.PartialPush = True
        Me.ToolBarButtonWeekAvg.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonWeekAvg.Text = resources.GetString("ToolBarButtonWeekAvg.Text")
        Me.ToolBarButtonWeekAvg.ToolTipText = resources.GetString("ToolBarButtonWeekAvg.ToolTipText")
        Me.ToolBarButtonWeekAvg.Visible = CType(resources.GetObject("ToolBarButtonWeekAvg.Visible"), Boolean)
        '
        'ToolBarButtonWeekBack
        '
        Me.ToolBarButtonWeekBack.Enabled = CType(resources.GetObject("ToolBarButtonWeekBack.Enabled"), Boolean)
        Me.ToolBarButtonWeekBack.ImageIndex = CType(resources.GetObject("ToolBarButtonWeekBack.ImageIndex"), Integer)
        Me.ToolBarButtonWeekBack.PartialPush = True
        Me.ToolBarButtonWeekBack.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonWeekBack.Text = resources.GetString("ToolBarButtonWeekBack.Text")
        Me.ToolBarButtonWeekBack.ToolTipText = resources.GetString("ToolBarButtonWeekBack.ToolTipText")
        Me.ToolBarButtonWeekBack.Visible = CType(resources.GetObject("ToolBarButtonWeekBack.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'FormGraphSelector
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.ToolBar1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormGraphSelector"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
