Partial Public Class FormMain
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

    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuWindow As System.Windows.Forms.MenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemNew As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemOpen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemClose As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLogData As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExit As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialogGraph As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuItemStartup As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemOptions As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUpdates As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExport As System.Windows.Forms.MenuItem
    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMain))
        Me.MainMenu = New System.Windows.Forms.MainMenu()
        Me.MenuFile = New System.Windows.Forms.MenuItem()
        Me.MenuItemNew = New System.Windows.Forms.MenuItem()
        Me.MenuItemOpen = New System.Windows.Forms.MenuItem()
        Me.MenuItemSave = New System.Windows.Forms.MenuItem()
        Me.MenuItemClose = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.MenuItemLogData = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItemOptions = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItemExit = New System.Windows.Forms.MenuItem()
        Me.MenuWindow = New System.Windows.Forms.MenuItem()
        Me.MenuHelp = New System.Windows.Forms.MenuItem()
        Me.MenuItemStartup = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItemHelp = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItemUpdates = New System.Windows.Forms.MenuItem()
        Me.OpenFileDialogGraph = New System.Windows.Forms.OpenFileDialog()
        Me.MenuItemExport = New System.Windows.Forms.MenuItem()
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MenuWindow, Me.MenuHelp})
        Me.MainMenu.RightToLeft = CType(resources.GetObject("MainMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuFile
        '
        Me.MenuFile.Enabled = CType(resources.GetObject("MenuFile.Enabled"), Boolean)
        Me.MenuFile.Index = 0
        Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemNew, Me.MenuItemOpen, Me.MenuItemSave, Me.MenuItemClose, Me.MenuItem13, Me.MenuItemLogData, Me.MenuItemExport, Me.MenuItem5, Me.MenuItemOptions, Me.MenuItem11, Me.MenuItemExit})
        Me.MenuFile.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.MenuFile.Shortcut = CType(resources.GetObject("MenuFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuFile.ShowShortcut = CType(resources.GetObject("MenuFile.ShowShortcut"), Boolean)
        Me.MenuFile.Text = resources.GetString("MenuFile.Text")
        Me.MenuFile.Visible = CType(resources.GetObject("MenuFile.Visible"), Boolean)
        '
        'MenuItemNew
        '
        Me.MenuItemNew.Enabled = CType(resources.GetObject("MenuItemNew.Enabled"), Boolean)
        Me.MenuItemNew.Index = 0
        Me.MenuItemNew.Shortcut = CType(resources.GetObject("MenuItemNew.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemNew.ShowShortcut = CType(resources.GetObject("MenuItemNew.ShowShortcut"), Boolean)
        Me.MenuItemNew.Text = resources.GetString("MenuItemNew.Text")
        Me.MenuItemNew.Visible = CType(resources.GetObject("MenuItemNew.Visible"), Boolean)
        '
        'MenuItemOpen
        '
        Me.MenuItemOpen.Enabled = CType(resources.GetObject("MenuItemOpen.Enabled"), Boolean)
        Me.MenuItemOpen.Index = 1
        Me.MenuItemOpen.Shortcut = CType(resources.GetObject("MenuItemOpen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemOpen.ShowShortcut = CType(resources.GetObject("MenuItemOpen.ShowShortcut"), Boolean)
        Me.MenuItemOpen.Text = resources.GetString("MenuItemOpen.Text")
        Me.MenuItemOpen.Visible = CType(resources.GetObject("MenuItemOpen.Visible"), Boolean)
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Enabled = CType(resources.GetObject("MenuItemSave.Enabled"), Boolean)
        Me.MenuItemSave.Index = 2
        Me.MenuItemSave.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItemSave.Shortcut = CType(resources.GetObject("MenuItemSave.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemSave.ShowShortcut = CType(resources.GetObject("MenuItemSave.ShowShortcut"), Boolean)
        Me.MenuItemSave.Text = resources.GetString("MenuItemSave.Text")
        Me.MenuItemSave.Visible = CType(resources.GetObject("MenuItemSave.Visible"), Boolean)
        '
        'MenuItemClose
        '
        Me.MenuItemClose.Enabled = CType(resources.GetObject("MenuItemClose.Enabled"), Boolean)
        Me.MenuItemClose.Index = 3
        Me.MenuItemClose.MergeOrder = 1
        Me.MenuItemClose.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItemClose.Shortcut = CType(resources.GetObject("MenuItemClose.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemClose.ShowShortcut = CType(resources.GetObject("MenuItemClose.ShowShortcut"), Boolean)
        Me.MenuItemClose.Text = resources.GetString("MenuItemClose.Text")
        Me.MenuItemClose.Visible = CType(resources.GetObject("MenuItemClose.Visible"), Boolean)
        '
        'MenuItem13
        '
        Me.MenuItem13.Enabled = CType(resources.GetObject("MenuItem13.Enabled"), Boolean)
        Me.MenuItem13.Index = 4
        Me.MenuItem13.MergeOrder = 2
        Me.MenuItem13.Shortcut = CType(resources.GetObject("MenuItem13.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem13.ShowShortcut = CType(resources.GetObject("MenuItem13.ShowShortcut"), Boolean)
        Me.MenuItem13.Text = resources.GetString("MenuItem13.Text")
        Me.MenuItem13.Visible = CType(resources.GetObject("MenuItem13.Visible"), Boolean)
        '
        'MenuItemLogData
        '
        Me.MenuItemLogData.Enabled = CType(resources.GetObject("MenuItemLogData.Enabled"), Boolean)
        Me.MenuItemLogData.Index = 5
        Me.MenuItemLogData.MergeOrder = 2
        Me.MenuItemLogData.Shortcut = CType(resources.GetObject("MenuItemLogData.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemLogData.ShowShortcut = CType(resources.GetObject("MenuItemLogData.ShowShortcut"), Boolean)
        Me.MenuItemLogData.Text = resources.GetString("MenuItemLogData.Text")
        Me.MenuItemLogData.Visible = CType(resources.GetObject("MenuItemLogData.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 7
        Me.MenuItem5.MergeOrder = 3
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'MenuItemOptions
        '
        Me.MenuItemOptions.Enabled = CType(resources.GetObject("MenuItemOptions.Enabled"), Boolean)
        Me.MenuItemOptions.Index = 8
        Me.MenuItemOptions.MergeOrder = 4
        Me.MenuItemOptions.Shortcut = CType(resources.GetObject("MenuItemOptions.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemOptions.ShowShortcut = CType(resources.GetObject("MenuItemOptions.ShowShortcut"), Boolean)
        Me.MenuItemOptions.Text = resources.GetString("MenuItemOptions.Text")
        Me.MenuItemOptions.Visible = CType(resources.GetObject("MenuItemOptions.Visible"), Boolean)
        '
        'MenuItem11
        '
        Me.MenuItem11.Enabled = CType(resources.GetObject("MenuItem11.Enabled"), Boolean)
        Me.MenuItem11.Index = 9
        Me.MenuItem11.MergeOrder = 4
        Me.MenuItem11.Shortcut = CType(resources.GetObject("MenuItem11.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem11.ShowShortcut = CType(resources.GetObject("MenuItem11.ShowShortcut"), Boolean)
        Me.MenuItem11.Text = resources.GetString("MenuItem11.Text")
        Me.MenuItem11.Visible = CType(resources.GetObject("MenuItem11.Visible"), Boolean)
        '
        'MenuItemExit
        '
        Me.MenuItemExit.Enabled = CType(resources.GetObject("MenuItemExit.Enabled"), Boolean)
        Me.MenuItemExit.Index = 10
        Me.MenuItemExit.MergeOrder = 4
        Me.MenuItemExit.Shortcut = CType(resources.GetObject("MenuItemExit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemExit.ShowShortcut = CType(resources.GetObject("MenuItemExit.ShowShortcut"), Boolean)
        Me.MenuItemExit.Text = resources.GetString("MenuItemExit.Text")
        Me.MenuItemExit.Visible = CType(resources.GetObject("MenuItemExit.Visible"), Boolean)
        '
        'MenuWindow
        '
        Me.MenuWindow.Enabled = CType(resources.GetObject("MenuWindow.Enabled"), Boolean)
        Me.MenuWindow.Index = 1
        Me.MenuWindow.MdiList = True
        Me.MenuWindow.MergeOrder = 2
        Me.MenuWindow.Shortcut = CType(resources.GetObject("MenuWindow.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuWindow.ShowShortcut = CType(resources.GetObject("MenuWindow.ShowShortcut"), Boolean)
        Me.MenuWindow.Text = resources.GetString("MenuWindow.Text")
        Me.MenuWindow.Visible = CType(resources.GetObject("MenuWindow.Visible"), Boolean)
        '
        'MenuHelp
        '
        Me.MenuHelp.Enabled = CType(resources.GetObject("MenuHelp.Enabled"), Boolean)
        Me.MenuHelp.Index = 2
        Me.MenuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemStartup, Me.MenuItem10, Me.MenuItemHelp, Me.MenuItem1, Me.MenuItemUpdates})
        Me.MenuHelp.MergeOrder = 2
        Me.MenuHelp.Shortcut = CType(resources.GetObject("MenuHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuHelp.ShowShortcut = CType(resources.GetObject("MenuHelp.ShowShortcut"), Boolean)
        Me.MenuHelp.Text = resources.GetString("MenuHelp.Text")
        Me.MenuHelp.Visible = CType(resources.GetObject("MenuHelp.Visible"), Boolean)
        '
        'MenuItemStartup
        '
        Me.MenuItemStartup.Enabled = CType(resources.GetObject("MenuItemStartup.Enabled"), Boolean)
        Me.MenuItemStartup.Index = 0
        Me.MenuItemStartup.Shortcut = CType(resources.GetObject("MenuItemStartup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemStartup.ShowShortcut = CType(resources.GetObject("MenuItemStartup.ShowShortcut"), Boolean)
        Me.MenuItemStartup.Text = resources.GetString("MenuItemStartup.Text")
        Me.MenuItemStartup.Visible = CType(resources.GetObject("MenuItemStartup.Visible"), Boolean)
        '
        'MenuItem10
        '
        Me.MenuItem10.Enabled = CType(resources.GetObject("MenuItem10.Enabled"), Boolean)
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Shortcut = CType(resources.GetObject("MenuItem10.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem10.ShowShortcut = CType(resources.GetObject("MenuItem10.ShowShortcut"), Boolean)
        Me.MenuItem10.Text = resources.GetString("MenuItem10.Text")
        Me.MenuItem10.Visible = CType(resources.GetObject("MenuItem10.Visible"), Boolean)
        '
        'MenuItemHelp
        '
        Me.MenuItemHelp.Enabled = CType(resources.GetObject("MenuItemHelp.Enabled"), Boolean)
        Me.MenuItemHelp.Index = 2
        Me.MenuItemHelp.Shortcut = CType(resources.GetObject("MenuItemHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemHelp.ShowShortcut = CType(resources.GetObject("MenuItemHelp.ShowShortcut"), Boolean)
        Me.MenuItemHelp.Text = resources.GetString("MenuItemHelp.Text")
        Me.MenuItemHelp.Visible = CType(resources.GetObject("MenuItemHelp.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 3
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItemUpdates
        '
        Me.MenuItemUpdates.Enabled = CType(resources.GetObject("MenuItemUpdates.Enabled"), Boolean)
        Me.MenuItemUpdates.Index = 4
        Me.MenuItemUpdates.Shortcut = CType(resources.GetObject("MenuItemUpdates.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemUpdates.ShowShortcut = CType(resources.GetObject("MenuItemUpdates.ShowShortcut"), Boolean)
        Me.MenuItemUpdates.Text = resources.GetString("MenuItemUpdates.Text")
        Me.MenuItemUpdates.Visible = CType(resources.GetObject("MenuItemUpdates.Visible"), Boolean)
        '
        'OpenFileDialogGraph
        '
        Me.OpenFileDialogGraph.Filter = resources.GetString("OpenFileDialogGraph.Filter")
        Me.OpenFileDialogGraph.Title = resources.GetString("OpenFileDialogGraph.Title")
        '
        'MenuItemExport
        '
        Me.MenuItemExport.Enabled = CType(resources.GetObject("MenuItemExport.Enabled"), Boolean)
        Me.MenuItemExport.Index = 6
        Me.MenuItemExport.MergeOrder = 2
        Me.MenuItemExport.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItemExport.Shortcut = CType(resources.GetObject("MenuItemExport.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemExport.ShowShortcut = CType(resources.GetObject("MenuItemExport.ShowShortcut"), Boolean)
        Me.MenuItemExport.Text = resources.GetString("MenuItemExport.Text")
        Me.MenuItemExport.Visible = CType(resources.GetObject("MenuItemExport.Visible"), Boolean)
        '
        'FormMain
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IsMdiContainer = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormMain"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")

    End Sub

End Class
