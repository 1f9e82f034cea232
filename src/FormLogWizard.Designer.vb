<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLogWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBoxStep1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxStep2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxStep3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControlWizard As System.Windows.Forms.TabControl
    Friend WithEvents ButtonNext2 As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonCencel3 As System.Windows.Forms.Button
    Friend WithEvents ButtonFinish As System.Windows.Forms.Button
    Friend WithEvents ButtonPrev3 As System.Windows.Forms.Button
    Friend WithEvents TextFileName As System.Windows.Forms.TextBox
    Friend WithEvents TexTArea As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBoxReference As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxWizard As System.Windows.Forms.CheckBox
    Friend WithEvents LabelLoaded As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonPrev2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCancel1 As System.Windows.Forms.Button
    Friend WithEvents ButtonLoad As System.Windows.Forms.Button
    Friend WithEvents ButtonNext1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormLogWizard))
        Me.TabControlWizard = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.comDevice = New AxMSCommLib.AxMSComm
        Me.ButtonLoad = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ProgressBarLoaded = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonNext1 = New System.Windows.Forms.Button
        Me.ButtonCancel1 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ButtonPrev2 = New System.Windows.Forms.Button
        Me.ButtonNext2 = New System.Windows.Forms.Button
        Me.ButtonCancel2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DateTimePickerDay = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerHour = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ComboBoxReference = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TexTArea = New System.Windows.Forms.TextBox
        Me.PictureBoxStep2 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.CheckBoxWizard = New System.Windows.Forms.CheckBox
        Me.ButtonCencel3 = New System.Windows.Forms.Button
        Me.ButtonFinish = New System.Windows.Forms.Button
        Me.ButtonPrev3 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextFileName = New System.Windows.Forms.TextBox
        Me.PictureBoxStep3 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelLoaded = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBoxStep1 = New System.Windows.Forms.PictureBox
        Me.TabControlWizard.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.comDevice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlWizard
        '
        Me.TabControlWizard.AccessibleDescription = resources.GetString("TabControlWizard.AccessibleDescription")
        Me.TabControlWizard.AccessibleName = resources.GetString("TabControlWizard.AccessibleName")
        Me.TabControlWizard.Alignment = CType(resources.GetObject("TabControlWizard.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControlWizard.Anchor = CType(resources.GetObject("TabControlWizard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControlWizard.Appearance = CType(resources.GetObject("TabControlWizard.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControlWizard.BackgroundImage = CType(resources.GetObject("TabControlWizard.BackgroundImage"), System.Drawing.Image)
        Me.TabControlWizard.Controls.Add(Me.TabPage1)
        Me.TabControlWizard.Controls.Add(Me.TabPage2)
        Me.TabControlWizard.Controls.Add(Me.TabPage3)
        Me.TabControlWizard.Dock = CType(resources.GetObject("TabControlWizard.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControlWizard.Enabled = CType(resources.GetObject("TabControlWizard.Enabled"), Boolean)
        Me.TabControlWizard.Font = CType(resources.GetObject("TabControlWizard.Font"), System.Drawing.Font)
        Me.TabControlWizard.ImeMode = CType(resources.GetObject("TabControlWizard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControlWizard.ItemSize = CType(resources.GetObject("TabControlWizard.ItemSize"), System.Drawing.Size)
        Me.TabControlWizard.Location = CType(resources.GetObject("TabControlWizard.Location"), System.Drawing.Point)
        Me.TabControlWizard.Multiline = True
        Me.TabControlWizard.Name = "TabControlWizard"
        Me.TabControlWizard.Padding = CType(resources.GetObject("TabControlWizard.Padding"), System.Drawing.Point)
        Me.TabControlWizard.RightToLeft = CType(resources.GetObject("TabControlWizard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControlWizard.SelectedIndex = 0
        Me.TabControlWizard.ShowToolTips = CType(resources.GetObject("TabControlWizard.ShowToolTips"), Boolean)
        Me.TabControlWizard.Size = CType(resources.GetObject("TabControlWizard.Size"), System.Drawing.Size)
        Me.TabControlWizard.TabIndex = CType(resources.GetObject("TabControlWizard.TabIndex"), Integer)
        Me.TabControlWizard.Text = resources.GetString("TabControlWizard.Text")
        Me.TabControlWizard.Visible = CType(resources.GetObject("TabControlWizard.Visible"), Boolean)
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = resources.GetString("TabPage1.AccessibleDescription")
        Me.TabPage1.AccessibleName = resources.GetString("TabPage1.AccessibleName")
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.comDevice)
        Me.TabPage1.Controls.Add(Me.ButtonLoad)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.ButtonNext1)
        Me.TabPage1.Controls.Add(Me.ButtonCancel1)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'comDevice
        '
        Me.comDevice.AccessibleDescription = resources.GetString("comDevice.AccessibleDescription")
        Me.comDevice.AccessibleName = resources.GetString("comDevice.AccessibleName")
        Me.comDevice.Anchor = CType(resources.GetObject("comDevice.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.comDevice.BackgroundImage = CType(resources.GetObject("comDevice.BackgroundImage"), System.Drawing.Image)
        Me.comDevice.ContainingControl = Me
        Me.comDevice.Dock = CType(resources.GetObject("comDevice.Dock"), System.Windows.Forms.DockStyle)
        Me.comDevice.Enabled = CType(resources.GetObject("comDevice.Enabled"), Boolean)
        Me.comDevice.Font = CType(resources.GetObject("comDevice.Font"), System.Drawing.Font)
        Me.comDevice.ImeMode = CType(resources.GetObject("comDevice.ImeMode"), System.Windows.Forms.ImeMode)
        Me.comDevice.Location = CType(resources.GetObject("comDevice.Location"), System.Drawing.Point)
        Me.comDevice.Name = "comDevice"
        Me.comDevice.OcxState = CType(resources.GetObject("comDevice.OcxState"), System.Windows.Forms.AxHost.State)
        Me.comDevice.RightToLeft = CType(resources.GetObject("comDevice.RightToLeft"), Boolean)
        Me.comDevice.Size = CType(resources.GetObject("comDevice.Size"), System.Drawing.Size)
        Me.comDevice.TabIndex = CType(resources.GetObject("comDevice.TabIndex"), Integer)
        Me.comDevice.Text = resources.GetString("comDevice.Text")
        Me.comDevice.Visible = CType(resources.GetObject("comDevice.Visible"), Boolean)
        '
        'ButtonLoad
        '
        Me.ButtonLoad.AccessibleDescription = resources.GetString("ButtonLoad.AccessibleDescription")
        Me.ButtonLoad.AccessibleName = resources.GetString("ButtonLoad.AccessibleName")
        Me.ButtonLoad.Anchor = CType(resources.GetObject("ButtonLoad.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonLoad.BackgroundImage = CType(resources.GetObject("ButtonLoad.BackgroundImage"), System.Drawing.Image)
        Me.ButtonLoad.Dock = CType(resources.GetObject("ButtonLoad.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonLoad.Enabled = CType(resources.GetObject("ButtonLoad.Enabled"), Boolean)
        Me.ButtonLoad.FlatStyle = CType(resources.GetObject("ButtonLoad.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonLoad.Font = CType(resources.GetObject("ButtonLoad.Font"), System.Drawing.Font)
        Me.ButtonLoad.Image = CType(resources.GetObject("ButtonLoad.Image"), System.Drawing.Image)
        Me.ButtonLoad.ImageAlign = CType(resources.GetObject("ButtonLoad.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonLoad.ImageIndex = CType(resources.GetObject("ButtonLoad.ImageIndex"), Integer)
        Me.ButtonLoad.ImeMode = CType(resources.GetObject("ButtonLoad.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonLoad.Location = CType(resources.GetObject("ButtonLoad.Location"), System.Drawing.Point)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.RightToLeft = CType(resources.GetObject("ButtonLoad.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonLoad.Size = CType(resources.GetObject("ButtonLoad.Size"), System.Drawing.Size)
        Me.ButtonLoad.TabIndex = CType(resources.GetObject("ButtonLoad.TabIndex"), Integer)
        Me.ButtonLoad.Text = resources.GetString("ButtonLoad.Text")
        Me.ButtonLoad.TextAlign = CType(resources.GetObject("ButtonLoad.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonLoad.Visible = CType(resources.GetObject("ButtonLoad.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Controls.Add(Me.ProgressBarLoaded)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Dock = CType(resources.GetObject("GroupBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox4.Enabled = CType(resources.GetObject("GroupBox4.Enabled"), Boolean)
        Me.GroupBox4.Font = CType(resources.GetObject("GroupBox4.Font"), System.Drawing.Font)
        Me.GroupBox4.ImeMode = CType(resources.GetObject("GroupBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox4.Location = CType(resources.GetObject("GroupBox4.Location"), System.Drawing.Point)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = CType(resources.GetObject("GroupBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox4.Size = CType(resources.GetObject("GroupBox4.Size"), System.Drawing.Size)
        Me.GroupBox4.TabIndex = CType(resources.GetObject("GroupBox4.TabIndex"), Integer)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = resources.GetString("GroupBox4.Text")
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'ProgressBarLoaded
        '
        Me.ProgressBarLoaded.AccessibleDescription = resources.GetString("ProgressBarLoaded.AccessibleDescription")
        Me.ProgressBarLoaded.AccessibleName = resources.GetString("ProgressBarLoaded.AccessibleName")
        Me.ProgressBarLoaded.Anchor = CType(resources.GetObject("ProgressBarLoaded.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarLoaded.BackgroundImage = CType(resources.GetObject("ProgressBarLoaded.BackgroundImage"), System.Drawing.Image)
        Me.ProgressBarLoaded.Dock = CType(resources.GetObject("ProgressBarLoaded.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgressBarLoaded.Enabled = CType(resources.GetObject("ProgressBarLoaded.Enabled"), Boolean)
        Me.ProgressBarLoaded.Font = CType(resources.GetObject("ProgressBarLoaded.Font"), System.Drawing.Font)
        Me.ProgressBarLoaded.ImeMode = CType(resources.GetObject("ProgressBarLoaded.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgressBarLoaded.Location = CType(resources.GetObject("ProgressBarLoaded.Location"), System.Drawing.Point)
        Me.ProgressBarLoaded.Name = "ProgressBarLoaded"
        Me.ProgressBarLoaded.RightToLeft = CType(resources.GetObject("ProgressBarLoaded.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgressBarLoaded.Size = CType(resources.GetObject("ProgressBarLoaded.Size"), System.Drawing.Size)
        Me.ProgressBarLoaded.TabIndex = CType(resources.GetObject("ProgressBarLoaded.TabIndex"), Integer)
        Me.ProgressBarLoaded.Text = resources.GetString("ProgressBarLoaded.Text")
        Me.ProgressBarLoaded.Visible = CType(resources.GetObject("ProgressBarLoaded.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'ButtonNext1
        '
        Me.ButtonNext1.AccessibleDescription = resources.GetString("ButtonNext1.AccessibleDescription")
        Me.ButtonNext1.AccessibleName = resources.GetString("ButtonNext1.AccessibleName")
        Me.ButtonNext1.Anchor = CType(resources.GetObject("ButtonNext1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonNext1.BackgroundImage = CType(resources.GetObject("ButtonNext1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonNext1.Dock = CType(resources.GetObject("ButtonNext1.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonNext1.Enabled = CType(resources.GetObject("ButtonNext1.Enabled"), Boolean)
        Me.ButtonNext1.FlatStyle = CType(resources.GetObject("ButtonNext1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonNext1.Font = CType(resources.GetObject("ButtonNext1.Font"), System.Drawing.Font)
        Me.ButtonNext1.Image = CType(resources.GetObject("ButtonNext1.Image"), System.Drawing.Image)
        Me.ButtonNext1.ImageAlign = CType(resources.GetObject("ButtonNext1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonNext1.ImageIndex = CType(resources.GetObject("ButtonNext1.ImageIndex"), Integer)
        Me.ButtonNext1.ImeMode = CType(resources.GetObject("ButtonNext1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonNext1.Location = CType(resources.GetObject("ButtonNext1.Location"), System.Drawing.Point)
        Me.ButtonNext1.Name = "ButtonNext1"
        Me.ButtonNext1.RightToLeft = CType(resources.GetObject("ButtonNext1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonNext1.Size = CType(resources.GetObject("ButtonNext1.Size"), System.Drawing.Size)
        Me.ButtonNext1.TabIndex = CType(resources.GetObject("ButtonNext1.TabIndex"), Integer)
        Me.ButtonNext1.Text = resources.GetString("ButtonNext1.Text")
        Me.ButtonNext1.TextAlign = CType(resources.GetObject("ButtonNext1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonNext1.Visible = CType(resources.GetObject("ButtonNext1.Visible"), Boolean)
        '
        'ButtonCancel1
        '
        Me.ButtonCancel1.AccessibleDescription = resources.GetString("ButtonCancel1.AccessibleDescription")
        Me.ButtonCancel1.AccessibleName = resources.GetString("ButtonCancel1.AccessibleName")
        Me.ButtonCancel1.Anchor = CType(resources.GetObject("ButtonCancel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel1.BackgroundImage = CType(resources.GetObject("ButtonCancel1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCancel1.Dock = CType(resources.GetObject("ButtonCancel1.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonCancel1.Enabled = CType(resources.GetObject("ButtonCancel1.Enabled"), Boolean)
        Me.ButtonCancel1.FlatStyle = CType(resources.GetObject("ButtonCancel1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonCancel1.Font = CType(resources.GetObject("ButtonCancel1.Font"), System.Drawing.Font)
        Me.ButtonCancel1.Image = CType(resources.GetObject("ButtonCancel1.Image"), System.Drawing.Image)
        Me.ButtonCancel1.ImageAlign = CType(resources.GetObject("ButtonCancel1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCancel1.ImageIndex = CType(resources.GetObject("ButtonCancel1.ImageIndex"), Integer)
        Me.ButtonCancel1.ImeMode = CType(resources.GetObject("ButtonCancel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonCancel1.Location = CType(resources.GetObject("ButtonCancel1.Location"), System.Drawing.Point)
        Me.ButtonCancel1.Name = "ButtonCancel1"
        Me.ButtonCancel1.RightToLeft = CType(resources.GetObject("ButtonCancel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonCancel1.Size = CType(resources.GetObject("ButtonCancel1.Size"), System.Drawing.Size)
        Me.ButtonCancel1.TabIndex = CType(resources.GetObject("ButtonCancel1.TabIndex"), Integer)
        Me.ButtonCancel1.Text = resources.GetString("ButtonCancel1.Text")
        Me.ButtonCancel1.TextAlign = CType(resources.GetObject("ButtonCancel1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCancel1.Visible = CType(resources.GetObject("ButtonCancel1.Visible"), Boolean)
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = resources.GetString("PictureBox2.AccessibleDescription")
        Me.PictureBox2.AccessibleName = resources.GetString("PictureBox2.AccessibleName")
        Me.PictureBox2.Anchor = CType(resources.GetObject("PictureBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Dock = CType(resources.GetObject("PictureBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox2.Enabled = CType(resources.GetObject("PictureBox2.Enabled"), Boolean)
        Me.PictureBox2.Font = CType(resources.GetObject("PictureBox2.Font"), System.Drawing.Font)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = CType(resources.GetObject("PictureBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = CType(resources.GetObject("PictureBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.SizeMode = CType(resources.GetObject("PictureBox2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox2.TabIndex = CType(resources.GetObject("PictureBox2.TabIndex"), Integer)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Text = resources.GetString("PictureBox2.Text")
        Me.PictureBox2.Visible = CType(resources.GetObject("PictureBox2.Visible"), Boolean)
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = resources.GetString("TabPage2.AccessibleDescription")
        Me.TabPage2.AccessibleName = resources.GetString("TabPage2.AccessibleName")
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.ButtonPrev2)
        Me.TabPage2.Controls.Add(Me.ButtonNext2)
        Me.TabPage2.Controls.Add(Me.ButtonCancel2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.PictureBoxStep2)
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'ButtonPrev2
        '
        Me.ButtonPrev2.AccessibleDescription = resources.GetString("ButtonPrev2.AccessibleDescription")
        Me.ButtonPrev2.AccessibleName = resources.GetString("ButtonPrev2.AccessibleName")
        Me.ButtonPrev2.Anchor = CType(resources.GetObject("ButtonPrev2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrev2.BackgroundImage = CType(resources.GetObject("ButtonPrev2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPrev2.Dock = CType(resources.GetObject("ButtonPrev2.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonPrev2.Enabled = CType(resources.GetObject("ButtonPrev2.Enabled"), Boolean)
        Me.ButtonPrev2.FlatStyle = CType(resources.GetObject("ButtonPrev2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonPrev2.Font = CType(resources.GetObject("ButtonPrev2.Font"), System.Drawing.Font)
        Me.ButtonPrev2.Image = CType(resources.GetObject("ButtonPrev2.Image"), System.Drawing.Image)
        Me.ButtonPrev2.ImageAlign = CType(resources.GetObject("ButtonPrev2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonPrev2.ImageIndex = CType(resources.GetObject("ButtonPrev2.ImageIndex"), Integer)
        Me.ButtonPrev2.ImeMode = CType(resources.GetObject("ButtonPrev2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonPrev2.Location = CType(resources.GetObject("ButtonPrev2.Location"), System.Drawing.Point)
        Me.ButtonPrev2.Name = "ButtonPrev2"
        Me.ButtonPrev2.RightToLeft = CType(resources.GetObject("ButtonPrev2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonPrev2.Size = CType(resources.GetObject("ButtonPrev2.Size"), System.Drawing.Size)
        Me.ButtonPrev2.TabIndex = CType(resources.GetObject("ButtonPrev2.TabIndex"), Integer)
        Me.ButtonPrev2.Text = resources.GetString("ButtonPrev2.Text")
        Me.ButtonPrev2.TextAlign = CType(resources.GetObject("ButtonPrev2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonPrev2.Visible = CType(resources.GetObject("ButtonPrev2.Visible"), Boolean)
        '
        'ButtonNext2
        '
        Me.ButtonNext2.AccessibleDescription = resources.GetString("ButtonNext2.AccessibleDescription")
        Me.ButtonNext2.AccessibleName = resources.GetString("ButtonNext2.AccessibleName")
        Me.ButtonNext2.Anchor = CType(resources.GetObject("ButtonNext2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonNext2.BackgroundImage = CType(resources.GetObject("ButtonNext2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonNext2.Dock = CType(resources.GetObject("ButtonNext2.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonNext2.Enabled = CType(resources.GetObject("ButtonNext2.Enabled"), Boolean)
        Me.ButtonNext2.FlatStyle = CType(resources.GetObject("ButtonNext2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonNext2.Font = CType(resources.GetObject("ButtonNext2.Font"), System.Drawing.Font)
        Me.ButtonNext2.Image = CType(resources.GetObject("ButtonNext2.Image"), System.Drawing.Image)
        Me.ButtonNext2.ImageAlign = CType(resources.GetObject("ButtonNext2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonNext2.ImageIndex = CType(resources.GetObject("ButtonNext2.ImageIndex"), Integer)
        Me.ButtonNext2.ImeMode = CType(resources.GetObject("ButtonNext2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonNext2.Location = CType(resources.GetObject("ButtonNext2.Location"), System.Drawing.Point)
        Me.ButtonNext2.Name = "ButtonNext2"
        Me.ButtonNext2.RightToLeft = CType(resources.GetObject("ButtonNext2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonNext2.Size = CType(resources.GetObject("ButtonNext2.Size"), System.Drawing.Size)
        Me.ButtonNext2.TabIndex = CType(resources.GetObject("ButtonNext2.TabIndex"), Integer)
        Me.ButtonNext2.Text = resources.GetString("ButtonNext2.Text")
        Me.ButtonNext2.TextAlign = CType(resources.GetObject("ButtonNext2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonNext2.Visible = CType(resources.GetObject("ButtonNext2.Visible"), Boolean)
        '
        'ButtonCancel2
        '
        Me.ButtonCancel2.AccessibleDescription = resources.GetString("ButtonCancel2.AccessibleDescription")
        Me.ButtonCancel2.AccessibleName = resources.GetString("ButtonCancel2.AccessibleName")
        Me.ButtonCancel2.Anchor = CType(resources.GetObject("ButtonCancel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel2.BackgroundImage = CType(resources.GetObject("ButtonCancel2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCancel2.Dock = CType(resources.GetObject("ButtonCancel2.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonCancel2.Enabled = CType(resources.GetObject("ButtonCancel2.Enabled"), Boolean)
        Me.ButtonCancel2.FlatStyle = CType(resources.GetObject("ButtonCancel2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonCancel2.Font = CType(resources.GetObject("ButtonCancel2.Font"), System.Drawing.Font)
        Me.ButtonCancel2.Image = CType(resources.GetObject("ButtonCancel2.Image"), System.Drawing.Image)
        Me.ButtonCancel2.ImageAlign = CType(resources.GetObject("ButtonCancel2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCancel2.ImageIndex = CType(resources.GetObject("ButtonCancel2.ImageIndex"), Integer)
        Me.ButtonCancel2.ImeMode = CType(resources.GetObject("ButtonCancel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonCancel2.Location = CType(resources.GetObject("ButtonCancel2.Location"), System.Drawing.Point)
        Me.ButtonCancel2.Name = "ButtonCancel2"
        Me.ButtonCancel2.RightToLeft = CType(resources.GetObject("ButtonCancel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonCancel2.Size = CType(resources.GetObject("ButtonCancel2.Size"), System.Drawing.Size)
        Me.ButtonCancel2.TabIndex = CType(resources.GetObject("ButtonCancel2.TabIndex"), Integer)
        Me.ButtonCancel2.Text = resources.GetString("ButtonCancel2.Text")
        Me.ButtonCancel2.TextAlign = CType(resources.GetObject("ButtonCancel2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCancel2.Visible = CType(resources.GetObject("ButtonCancel2.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerDay)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerHour)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.ComboBoxReference)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TexTArea)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'DateTimePickerDay
        '
        Me.DateTimePickerDay.AccessibleDescription = resources.GetString("DateTimePickerDay.AccessibleDescription")
        Me.DateTimePickerDay.AccessibleName = resources.GetString("DateTimePickerDay.AccessibleName")
        Me.DateTimePickerDay.Anchor = CType(resources.GetObject("DateTimePickerDay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerDay.BackgroundImage = CType(resources.GetObject("DateTimePickerDay.BackgroundImage"), System.Drawing.Image)
        Me.DateTimePickerDay.CalendarFont = CType(resources.GetObject("DateTimePickerDay.CalendarFont"), System.Drawing.Font)
        Me.DateTimePickerDay.CustomFormat = "dd.MMM.yyyy"
        Me.DateTimePickerDay.Dock = CType(resources.GetObject("DateTimePickerDay.Dock"), System.Windows.Forms.DockStyle)
        Me.DateTimePickerDay.DropDownAlign = CType(resources.GetObject("DateTimePickerDay.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DateTimePickerDay.Enabled = CType(resources.GetObject("DateTimePickerDay.Enabled"), Boolean)
        Me.DateTimePickerDay.Font = CType(resources.GetObject("DateTimePickerDay.Font"), System.Drawing.Font)
        Me.DateTimePickerDay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerDay.ImeMode = CType(resources.GetObject("DateTimePickerDay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DateTimePickerDay.Location = CType(resources.GetObject("DateTimePickerDay.Location"), System.Drawing.Point)
        Me.DateTimePickerDay.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateTimePickerDay.Name = "DateTimePickerDay"
        Me.DateTimePickerDay.RightToLeft = CType(resources.GetObject("DateTimePickerDay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DateTimePickerDay.Size = CType(resources.GetObject("DateTimePickerDay.Size"), System.Drawing.Size)
        Me.DateTimePickerDay.TabIndex = CType(resources.GetObject("DateTimePickerDay.TabIndex"), Integer)
        Me.DateTimePickerDay.Value = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DateTimePickerDay.Visible = CType(resources.GetObject("DateTimePickerDay.Visible"), Boolean)
        '
        'DateTimePickerHour
        '
        Me.DateTimePickerHour.AccessibleDescription = resources.GetString("DateTimePickerHour.AccessibleDescription")
        Me.DateTimePickerHour.AccessibleName = resources.GetString("DateTimePickerHour.AccessibleName")
        Me.DateTimePickerHour.Anchor = CType(resources.GetObject("DateTimePickerHour.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerHour.BackgroundImage = CType(resources.GetObject("DateTimePickerHour.BackgroundImage"), System.Drawing.Image)
        Me.DateTimePickerHour.CalendarFont = CType(resources.GetObject("DateTimePickerHour.CalendarFont"), System.Drawing.Font)
        Me.DateTimePickerHour.CustomFormat = "HH:mm"
        Me.DateTimePickerHour.Dock = CType(resources.GetObject("DateTimePickerHour.Dock"), System.Windows.Forms.DockStyle)
        Me.DateTimePickerHour.DropDownAlign = CType(resources.GetObject("DateTimePickerHour.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DateTimePickerHour.Enabled = CType(resources.GetObject("DateTimePickerHour.Enabled"), Boolean)
        Me.DateTimePickerHour.Font = CType(resources.GetObject("DateTimePickerHour.Font"), System.Drawing.Font)
        Me.DateTimePickerHour.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerHour.ImeMode = CType(resources.GetObject("DateTimePickerHour.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DateTimePickerHour.Location = CType(resources.GetObject("DateTimePickerHour.Location"), System.Drawing.Point)
        Me.DateTimePickerHour.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateTimePickerHour.Name = "DateTimePickerHour"
        Me.DateTimePickerHour.RightToLeft = CType(resources.GetObject("DateTimePickerHour.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DateTimePickerHour.ShowUpDown = True
        Me.DateTimePickerHour.Size = CType(resources.GetObject("DateTimePickerHour.Size"), System.Drawing.Size)
        Me.DateTimePickerHour.TabIndex = CType(resources.GetObject("DateTimePickerHour.TabIndex"), Integer)
        Me.DateTimePickerHour.Value = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DateTimePickerHour.Visible = CType(resources.GetObject("DateTimePickerHour.Visible"), Boolean)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.AccessibleDescription = resources.GetString("DateTimePicker1.AccessibleDescription")
        Me.DateTimePicker1.AccessibleName = resources.GetString("DateTimePicker1.AccessibleName")
        Me.DateTimePicker1.Anchor = CType(resources.GetObject("DateTimePicker1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.BackgroundImage = CType(resources.GetObject("DateTimePicker1.BackgroundImage"), System.Drawing.Image)
        Me.DateTimePicker1.CalendarFont = CType(resources.GetObject("DateTimePicker1.CalendarFont"), System.Drawing.Font)
        Me.DateTimePicker1.CustomFormat = "dd.MMM.yyyy HH:mm"
        Me.DateTimePicker1.Dock = CType(resources.GetObject("DateTimePicker1.Dock"), System.Windows.Forms.DockStyle)
        Me.DateTimePicker1.DropDownAlign = CType(resources.GetObject("DateTimePicker1.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DateTimePicker1.Enabled = CType(resources.GetObject("DateTimePicker1.Enabled"), Boolean)
        Me.DateTimePicker1.Font = CType(resources.GetObject("DateTimePicker1.Font"), System.Drawing.Font)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.ImeMode = CType(resources.GetObject("DateTimePicker1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DateTimePicker1.Location = CType(resources.GetObject("DateTimePicker1.Location"), System.Drawing.Point)
        Me.DateTimePicker1.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.RightToLeft = CType(resources.GetObject("DateTimePicker1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DateTimePicker1.Size = CType(resources.GetObject("DateTimePicker1.Size"), System.Drawing.Size)
        Me.DateTimePicker1.TabIndex = CType(resources.GetObject("DateTimePicker1.TabIndex"), Integer)
        Me.DateTimePicker1.Value = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Visible = CType(resources.GetObject("DateTimePicker1.Visible"), Boolean)
        '
        'ComboBoxReference
        '
        Me.ComboBoxReference.AccessibleDescription = resources.GetString("ComboBoxReference.AccessibleDescription")
        Me.ComboBoxReference.AccessibleName = resources.GetString("ComboBoxReference.AccessibleName")
        Me.ComboBoxReference.Anchor = CType(resources.GetObject("ComboBoxReference.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxReference.BackgroundImage = CType(resources.GetObject("ComboBoxReference.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxReference.Dock = CType(resources.GetObject("ComboBoxReference.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxReference.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxReference.Enabled = CType(resources.GetObject("ComboBoxReference.Enabled"), Boolean)
        Me.ComboBoxReference.Font = CType(resources.GetObject("ComboBoxReference.Font"), System.Drawing.Font)
        Me.ComboBoxReference.ImeMode = CType(resources.GetObject("ComboBoxReference.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxReference.IntegralHeight = CType(resources.GetObject("ComboBoxReference.IntegralHeight"), Boolean)
        Me.ComboBoxReference.ItemHeight = CType(resources.GetObject("ComboBoxReference.ItemHeight"), Integer)
        Me.ComboBoxReference.Items.AddRange(New Object() {resources.GetString("ComboBoxReference.Items"), resources.GetString("ComboBoxReference.Items1"), resources.GetString("ComboBoxReference.Items2"), resources.GetString("ComboBoxReference.Items3"), resources.GetString("ComboBoxReference.Items4"), resources.GetString("ComboBoxReference.Items5"), resources.GetString("ComboBoxReference.Items6"), resources.GetString("ComboBoxReference.Items7"), resources.GetString("ComboBoxReference.Items8"), resources.GetString("ComboBoxReference.Items9"), resources.GetString("ComboBoxReference.Items10"), resources.GetString("ComboBoxReference.Items11"), resources.GetString("ComboBoxReference.Items12"), resources.GetString("ComboBoxReference.Items13"), resources.GetString("ComboBoxReference.Items14"), resources.GetString("ComboBoxReference.Items15")})
        Me.ComboBoxReference.Location = CType(resources.GetObject("ComboBoxReference.Location"), System.Drawing.Point)
        Me.ComboBoxReference.MaxDropDownItems = CType(resources.GetObject("ComboBoxReference.MaxDropDownItems"), Integer)
        Me.ComboBoxReference.MaxLength = CType(resources.GetObject("ComboBoxReference.MaxLength"), Integer)
        Me.ComboBoxReference.Name = "ComboBoxReference"
        Me.ComboBoxReference.RightToLeft = CType(resources.GetObject("ComboBoxReference.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxReference.Size = CType(resources.GetObject("ComboBoxReference.Size"), System.Drawing.Size)
        Me.ComboBoxReference.TabIndex = CType(resources.GetObject("ComboBoxReference.TabIndex"), Integer)
        Me.ComboBoxReference.Text = resources.GetString("ComboBoxReference.Text")
        Me.ComboBoxReference.Visible = CType(resources.GetObject("ComboBoxReference.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'TexTArea
        '
        Me.TexTArea.AccessibleDescription = resources.GetString("TexTArea.AccessibleDescription")
        Me.TexTArea.AccessibleName = resources.GetString("TexTArea.AccessibleName")
        Me.TexTArea.Anchor = CType(resources.GetObject("TexTArea.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TexTArea.AutoSize = CType(resources.GetObject("TexTArea.AutoSize"), Boolean)
        Me.TexTArea.BackgroundImage = CType(resources.GetObject("TexTArea.BackgroundImage"), System.Drawing.Image)
        Me.TexTArea.Dock = CType(resources.GetObject("TexTArea.Dock"), System.Windows.Forms.DockStyle)
        Me.TexTArea.Enabled = CType(resources.GetObject("TexTArea.Enabled"), Boolean)
        Me.TexTArea.Font = CType(resources.GetObject("TexTArea.Font"), System.Drawing.Font)
        Me.TexTArea.ImeMode = CType(resources.GetObject("TexTArea.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TexTArea.Location = CType(resources.GetObject("TexTArea.Location"), System.Drawing.Point)
        Me.TexTArea.MaxLength = CType(resources.GetObject("TexTArea.MaxLength"), Integer)
        Me.TexTArea.Multiline = CType(resources.GetObject("TexTArea.Multiline"), Boolean)
        Me.TexTArea.Name = "TexTArea"
        Me.TexTArea.PasswordChar = CType(resources.GetObject("TexTArea.PasswordChar"), Char)
        Me.TexTArea.RightToLeft = CType(resources.GetObject("TexTArea.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TexTArea.ScrollBars = CType(resources.GetObject("TexTArea.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TexTArea.Size = CType(resources.GetObject("TexTArea.Size"), System.Drawing.Size)
        Me.TexTArea.TabIndex = CType(resources.GetObject("TexTArea.TabIndex"), Integer)
        Me.TexTArea.Text = resources.GetString("TexTArea.Text")
        Me.TexTArea.TextAlign = CType(resources.GetObject("TexTArea.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TexTArea.Visible = CType(resources.GetObject("TexTArea.Visible"), Boolean)
        Me.TexTArea.WordWrap = CType(resources.GetObject("TexTArea.WordWrap"), Boolean)
        '
        'PictureBoxStep2
        '
        Me.PictureBoxStep2.AccessibleDescription = resources.GetString("PictureBoxStep2.AccessibleDescription")
        Me.PictureBoxStep2.AccessibleName = resources.GetString("PictureBoxStep2.AccessibleName")
        Me.PictureBoxStep2.Anchor = CType(resources.GetObject("PictureBoxStep2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxStep2.BackgroundImage = CType(resources.GetObject("PictureBoxStep2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxStep2.Dock = CType(resources.GetObject("PictureBoxStep2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxStep2.Enabled = CType(resources.GetObject("PictureBoxStep2.Enabled"), Boolean)
        Me.PictureBoxStep2.Font = CType(resources.GetObject("PictureBoxStep2.Font"), System.Drawing.Font)
        Me.PictureBoxStep2.Image = CType(resources.GetObject("PictureBoxStep2.Image"), System.Drawing.Image)
        Me.PictureBoxStep2.ImeMode = CType(resources.GetObject("PictureBoxStep2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxStep2.Location = CType(resources.GetObject("PictureBoxStep2.Location"), System.Drawing.Point)
        Me.PictureBoxStep2.Name = "PictureBoxStep2"
        Me.PictureBoxStep2.RightToLeft = CType(resources.GetObject("PictureBoxStep2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxStep2.Size = CType(resources.GetObject("PictureBoxStep2.Size"), System.Drawing.Size)
        Me.PictureBoxStep2.SizeMode = CType(resources.GetObject("PictureBoxStep2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxStep2.TabIndex = CType(resources.GetObject("PictureBoxStep2.TabIndex"), Integer)
        Me.PictureBoxStep2.TabStop = False
        Me.PictureBoxStep2.Text = resources.GetString("PictureBoxStep2.Text")
        Me.PictureBoxStep2.Visible = CType(resources.GetObject("PictureBoxStep2.Visible"), Boolean)
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = resources.GetString("TabPage3.AccessibleDescription")
        Me.TabPage3.AccessibleName = resources.GetString("TabPage3.AccessibleName")
        Me.TabPage3.Anchor = CType(resources.GetObject("TabPage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage3.AutoScroll = CType(resources.GetObject("TabPage3.AutoScroll"), Boolean)
        Me.TabPage3.AutoScrollMargin = CType(resources.GetObject("TabPage3.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage3.AutoScrollMinSize = CType(resources.GetObject("TabPage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.Controls.Add(Me.CheckBoxWizard)
        Me.TabPage3.Controls.Add(Me.ButtonCencel3)
        Me.TabPage3.Controls.Add(Me.ButtonFinish)
        Me.TabPage3.Controls.Add(Me.ButtonPrev3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.PictureBoxStep3)
        Me.TabPage3.Dock = CType(resources.GetObject("TabPage3.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage3.Enabled = CType(resources.GetObject("TabPage3.Enabled"), Boolean)
        Me.TabPage3.Font = CType(resources.GetObject("TabPage3.Font"), System.Drawing.Font)
        Me.TabPage3.ImageIndex = CType(resources.GetObject("TabPage3.ImageIndex"), Integer)
        Me.TabPage3.ImeMode = CType(resources.GetObject("TabPage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage3.Location = CType(resources.GetObject("TabPage3.Location"), System.Drawing.Point)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = CType(resources.GetObject("TabPage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage3.Size = CType(resources.GetObject("TabPage3.Size"), System.Drawing.Size)
        Me.TabPage3.TabIndex = CType(resources.GetObject("TabPage3.TabIndex"), Integer)
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.TabPage3.ToolTipText = resources.GetString("TabPage3.ToolTipText")
        Me.TabPage3.Visible = CType(resources.GetObject("TabPage3.Visible"), Boolean)
        '
        'CheckBoxWizard
        '
        Me.CheckBoxWizard.AccessibleDescription = resources.GetString("CheckBoxWizard.AccessibleDescription")
        Me.CheckBoxWizard.AccessibleName = resources.GetString("CheckBoxWizard.AccessibleName")
        Me.CheckBoxWizard.Anchor = CType(resources.GetObject("CheckBoxWizard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxWizard.Appearance = CType(resources.GetObject("CheckBoxWizard.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxWizard.BackgroundImage = CType(resources.GetObject("CheckBoxWizard.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxWizard.CheckAlign = CType(resources.GetObject("CheckBoxWizard.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWizard.Dock = CType(resources.GetObject("CheckBoxWizard.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxWizard.Enabled = CType(resources.GetObject("CheckBoxWizard.Enabled"), Boolean)
        Me.CheckBoxWizard.FlatStyle = CType(resources.GetObject("CheckBoxWizard.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxWizard.Font = CType(resources.GetObject("CheckBoxWizard.Font"), System.Drawing.Font)
        Me.CheckBoxWizard.Image = CType(resources.GetObject("CheckBoxWizard.Image"), System.Drawing.Image)
        Me.CheckBoxWizard.ImageAlign = CType(resources.GetObject("CheckBoxWizard.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWizard.ImageIndex = CType(resources.GetObject("CheckBoxWizard.ImageIndex"), Integer)
        Me.CheckBoxWizard.ImeMode = CType(resources.GetObject("CheckBoxWizard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxWizard.Location = CType(resources.GetObject("CheckBoxWizard.Location"), System.Drawing.Point)
        Me.CheckBoxWizard.Name = "CheckBoxWizard"
        Me.CheckBoxWizard.RightToLeft = CType(resources.GetObject("CheckBoxWizard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxWizard.Size = CType(resources.GetObject("CheckBoxWizard.Size"), System.Drawing.Size)
        Me.CheckBoxWizard.TabIndex = CType(resources.GetObject("CheckBoxWizard.TabIndex"), Integer)
        Me.CheckBoxWizard.Text = resources.GetString("CheckBoxWizard.Text")
        Me.CheckBoxWizard.TextAlign = CType(resources.GetObject("CheckBoxWizard.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWizard.Visible = CType(resources.GetObject("CheckBoxWizard.Visible"), Boolean)
        '
        'ButtonCencel3
        '
        Me.ButtonCencel3.AccessibleDescription = resources.GetString("ButtonCencel3.AccessibleDescription")
        Me.ButtonCencel3.AccessibleName = resources.GetString("ButtonCencel3.AccessibleName")
        Me.ButtonCencel3.Anchor = CType(resources.GetObject("ButtonCencel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonCencel3.BackgroundImage = CType(resources.GetObject("ButtonCencel3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCencel3.Dock = CType(resources.GetObject("ButtonCencel3.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonCencel3.Enabled = CType(resources.GetObject("ButtonCencel3.Enabled"), Boolean)
        Me.ButtonCencel3.FlatStyle = CType(resources.GetObject("ButtonCencel3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonCencel3.Font = CType(resources.GetObject("ButtonCencel3.Font"), System.Drawing.Font)
        Me.ButtonCencel3.Image = CType(resources.GetObject("ButtonCencel3.Image"), System.Drawing.Image)
        Me.ButtonCencel3.ImageAlign = CType(resources.GetObject("ButtonCencel3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCencel3.ImageIndex = CType(resources.GetObject("ButtonCencel3.ImageIndex"), Integer)
        Me.ButtonCencel3.ImeMode = CType(resources.GetObject("ButtonCencel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonCencel3.Location = CType(resources.GetObject("ButtonCencel3.Location"), System.Drawing.Point)
        Me.ButtonCencel3.Name = "ButtonCencel3"
        Me.ButtonCencel3.RightToLeft = CType(resources.GetObject("ButtonCencel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonCencel3.Size = CType(resources.GetObject("ButtonCencel3.Size"), System.Drawing.Size)
        Me.ButtonCencel3.TabIndex = CType(resources.GetObject("ButtonCencel3.TabIndex"), Integer)
        Me.ButtonCencel3.Text = resources.GetString("ButtonCencel3.Text")
        Me.ButtonCencel3.TextAlign = CType(resources.GetObject("ButtonCencel3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCencel3.Visible = CType(resources.GetObject("ButtonCencel3.Visible"), Boolean)
        '
        'ButtonFinish
        '
        Me.ButtonFinish.AccessibleDescription = resources.GetString("ButtonFinish.AccessibleDescription")
        Me.ButtonFinish.AccessibleName = resources.GetString("ButtonFinish.AccessibleName")
        Me.ButtonFinish.Anchor = CType(resources.GetObject("ButtonFinish.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonFinish.BackgroundImage = CType(resources.GetObject("ButtonFinish.BackgroundImage"), System.Drawing.Image)
        Me.ButtonFinish.Dock = CType(resources.GetObject("ButtonFinish.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonFinish.Enabled = CType(resources.GetObject("ButtonFinish.Enabled"), Boolean)
        Me.ButtonFinish.FlatStyle = CType(resources.GetObject("ButtonFinish.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonFinish.Font = CType(resources.GetObject("ButtonFinish.Font"), System.Drawing.Font)
        Me.ButtonFinish.Image = CType(resources.GetObject("ButtonFinish.Image"), System.Drawing.Image)
        Me.ButtonFinish.ImageAlign = CType(resources.GetObject("ButtonFinish.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonFinish.ImageIndex = CType(resources.GetObject("ButtonFinish.ImageIndex"), Integer)
        Me.ButtonFinish.ImeMode = CType(resources.GetObject("ButtonFinish.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonFinish.Location = CType(resources.GetObject("ButtonFinish.Location"), System.Drawing.Point)
        Me.ButtonFinish.Name = "ButtonFinish"
        Me.ButtonFinish.RightToLeft = CType(resources.GetObject("ButtonFinish.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonFinish.Size = CType(resources.GetObject("ButtonFinish.Size"), System.Drawing.Size)
        Me.ButtonFinish.TabIndex = CType(resources.GetObject("ButtonFinish.TabIndex"), Integer)
        Me.ButtonFinish.Text = resources.GetString("ButtonFinish.Text")
        Me.ButtonFinish.TextAlign = CType(resources.GetObject("ButtonFinish.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonFinish.Visible = CType(resources.GetObject("ButtonFinish.Visible"), Boolean)
        '
        'ButtonPrev3
        '
        Me.ButtonPrev3.AccessibleDescription = resources.GetString("ButtonPrev3.AccessibleDescription")
        Me.ButtonPrev3.AccessibleName = resources.GetString("ButtonPrev3.AccessibleName")
        Me.ButtonPrev3.Anchor = CType(resources.GetObject("ButtonPrev3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrev3.BackgroundImage = CType(resources.GetObject("ButtonPrev3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPrev3.Dock = CType(resources.GetObject("ButtonPrev3.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonPrev3.Enabled = CType(resources.GetObject("ButtonPrev3.Enabled"), Boolean)
        Me.ButtonPrev3.FlatStyle = CType(resources.GetObject("ButtonPrev3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonPrev3.Font = CType(resources.GetObject("ButtonPrev3.Font"), System.Drawing.Font)
        Me.ButtonPrev3.Image = CType(resources.GetObject("ButtonPrev3.Image"), System.Drawing.Image)
        Me.ButtonPrev3.ImageAlign = CType(resources.GetObject("ButtonPrev3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonPrev3.ImageIndex = CType(resources.GetObject("ButtonPrev3.ImageIndex"), Integer)
        Me.ButtonPrev3.ImeMode = CType(resources.GetObject("ButtonPrev3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonPrev3.Location = CType(resources.GetObject("ButtonPrev3.Location"), System.Drawing.Point)
        Me.ButtonPrev3.Name = "ButtonPrev3"
        Me.ButtonPrev3.RightToLeft = CType(resources.GetObject("ButtonPrev3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonPrev3.Size = CType(resources.GetObject("ButtonPrev3.Size"), System.Drawing.Size)
        Me.ButtonPrev3.TabIndex = CType(resources.GetObject("ButtonPrev3.TabIndex"), Integer)
        Me.ButtonPrev3.Text = resources.GetString("ButtonPrev3.Text")
        Me.ButtonPrev3.TextAlign = CType(resources.GetObject("ButtonPrev3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonPrev3.Visible = CType(resources.GetObject("ButtonPrev3.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextFileName)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'TextFileName
        '
        Me.TextFileName.AccessibleDescription = resources.GetString("TextFileName.AccessibleDescription")
        Me.TextFileName.AccessibleName = resources.GetString("TextFileName.AccessibleName")
        Me.TextFileName.Anchor = CType(resources.GetObject("TextFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextFileName.AutoSize = CType(resources.GetObject("TextFileName.AutoSize"), Boolean)
        Me.TextFileName.BackgroundImage = CType(resources.GetObject("TextFileName.BackgroundImage"), System.Drawing.Image)
        Me.TextFileName.Dock = CType(resources.GetObject("TextFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextFileName.Enabled = CType(resources.GetObject("TextFileName.Enabled"), Boolean)
        Me.TextFileName.Font = CType(resources.GetObject("TextFileName.Font"), System.Drawing.Font)
        Me.TextFileName.ImeMode = CType(resources.GetObject("TextFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextFileName.Location = CType(resources.GetObject("TextFileName.Location"), System.Drawing.Point)
        Me.TextFileName.MaxLength = CType(resources.GetObject("TextFileName.MaxLength"), Integer)
        Me.TextFileName.Multiline = CType(resources.GetObject("TextFileName.Multiline"), Boolean)
        Me.TextFileName.Name = "TextFileName"
        Me.TextFileName.PasswordChar = CType(resources.GetObject("TextFileName.PasswordChar"), Char)
        Me.TextFileName.RightToLeft = CType(resources.GetObject("TextFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextFileName.ScrollBars = CType(resources.GetObject("TextFileName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextFileName.Size = CType(resources.GetObject("TextFileName.Size"), System.Drawing.Size)
        Me.TextFileName.TabIndex = CType(resources.GetObject("TextFileName.TabIndex"), Integer)
        Me.TextFileName.Text = resources.GetString("TextFileName.Text")
        Me.TextFileName.TextAlign = CType(resources.GetObject("TextFileName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextFileName.Visible = CType(resources.GetObject("TextFileName.Visible"), Boolean)
        Me.TextFileName.WordWrap = CType(resources.GetObject("TextFileName.WordWrap"), Boolean)
        '
        'PictureBoxStep3
        '
        Me.PictureBoxStep3.AccessibleDescription = resources.GetString("PictureBoxStep3.AccessibleDescription")
        Me.PictureBoxStep3.AccessibleName = resources.GetString("PictureBoxStep3.AccessibleName")
        Me.PictureBoxStep3.Anchor = CType(resources.GetObject("PictureBoxStep3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxStep3.BackgroundImage = CType(resources.GetObject("PictureBoxStep3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxStep3.Dock = CType(resources.GetObject("PictureBoxStep3.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxStep3.Enabled = CType(resources.GetObject("PictureBoxStep3.Enabled"), Boolean)
        Me.PictureBoxStep3.Font = CType(resources.GetObject("PictureBoxStep3.Font"), System.Drawing.Font)
        Me.PictureBoxStep3.Image = CType(resources.GetObject("PictureBoxStep3.Image"), System.Drawing.Image)
        Me.PictureBoxStep3.ImeMode = CType(resources.GetObject("PictureBoxStep3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxStep3.Location = CType(resources.GetObject("PictureBoxStep3.Location"), System.Drawing.Point)
        Me.PictureBoxStep3.Name = "PictureBoxStep3"
        Me.PictureBoxStep3.RightToLeft = CType(resources.GetObject("PictureBoxStep3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxStep3.Size = CType(resources.GetObject("PictureBoxStep3.Size"), System.Drawing.Size)
        Me.PictureBoxStep3.SizeMode = CType(resources.GetObject("PictureBoxStep3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxStep3.TabIndex = CType(resources.GetObject("PictureBoxStep3.TabIndex"), Integer)
        Me.PictureBoxStep3.TabStop = False
        Me.PictureBoxStep3.Text = resources.GetString("PictureBoxStep3.Text")
        Me.PictureBoxStep3.Visible = CType(resources.GetObject("PictureBoxStep3.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Green
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'LabelLoaded
        '
        Me.LabelLoaded.AccessibleDescription = resources.GetString("LabelLoaded.AccessibleDescription")
        Me.LabelLoaded.AccessibleName = resources.GetString("LabelLoaded.AccessibleName")
        Me.LabelLoaded.Anchor = CType(resources.GetObject("LabelLoaded.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelLoaded.AutoSize = CType(resources.GetObject("LabelLoaded.AutoSize"), Boolean)
        Me.LabelLoaded.Dock = CType(resources.GetObject("LabelLoaded.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelLoaded.Enabled = CType(resources.GetObject("LabelLoaded.Enabled"), Boolean)
        Me.LabelLoaded.Font = CType(resources.GetObject("LabelLoaded.Font"), System.Drawing.Font)
        Me.LabelLoaded.Image = CType(resources.GetObject("LabelLoaded.Image"), System.Drawing.Image)
        Me.LabelLoaded.ImageAlign = CType(resources.GetObject("LabelLoaded.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelLoaded.ImageIndex = CType(resources.GetObject("LabelLoaded.ImageIndex"), Integer)
        Me.LabelLoaded.ImeMode = CType(resources.GetObject("LabelLoaded.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelLoaded.Location = CType(resources.GetObject("LabelLoaded.Location"), System.Drawing.Point)
        Me.LabelLoaded.Name = "LabelLoaded"
        Me.LabelLoaded.RightToLeft = CType(resources.GetObject("LabelLoaded.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelLoaded.Size = CType(resources.GetObject("LabelLoaded.Size"), System.Drawing.Size)
        Me.LabelLoaded.TabIndex = CType(resources.GetObject("LabelLoaded.TabIndex"), Integer)
        Me.LabelLoaded.Text = resources.GetString("LabelLoaded.Text")
        Me.LabelLoaded.TextAlign = CType(resources.GetObject("LabelLoaded.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelLoaded.Visible = CType(resources.GetObject("LabelLoaded.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'PictureBoxStep1
        '
        Me.PictureBoxStep1.AccessibleDescription = resources.GetString("PictureBoxStep1.AccessibleDescription")
        Me.PictureBoxStep1.AccessibleName = resources.GetString("PictureBoxStep1.AccessibleName")
        Me.PictureBoxStep1.Anchor = CType(resources.GetObject("PictureBoxStep1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxStep1.BackgroundImage = CType(resources.GetObject("PictureBoxStep1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxStep1.Dock = CType(resources.GetObject("PictureBoxStep1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxStep1.Enabled = CType(resources.GetObject("PictureBoxStep1.Enabled"), Boolean)
        Me.PictureBoxStep1.Font = CType(resources.GetObject("PictureBoxStep1.Font"), System.Drawing.Font)
        Me.PictureBoxStep1.Image = CType(resources.GetObject("PictureBoxStep1.Image"), System.Drawing.Image)
        Me.PictureBoxStep1.ImeMode = CType(resources.GetObject("PictureBoxStep1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxStep1.Location = CType(resources.GetObject("PictureBoxStep1.Location"), System.Drawing.Point)
        Me.PictureBoxStep1.Name = "PictureBoxStep1"
        Me.PictureBoxStep1.RightToLeft = CType(resources.GetObject("PictureBoxStep1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxStep1.Size = CType(resources.GetObject("PictureBoxStep1.Size"), System.Drawing.Size)
        Me.PictureBoxStep1.SizeMode = CType(resources.GetObject("PictureBoxStep1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxStep1.TabIndex = CType(resources.GetObject("PictureBoxStep1.TabIndex"), Integer)
        Me.PictureBoxStep1.TabStop = False
        Me.PictureBoxStep1.Text = resources.GetString("PictureBoxStep1.Text")
        Me.PictureBoxStep1.Visible = CType(resources.GetObject("PictureBoxStep1.Visible"), Boolean)
        '
        'FormLogWizard
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControlWizard)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormLogWizard"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TabControlWizard.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.comDevice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents comDevice As AxMSCommLib.AxMSComm
    Friend WithEvents ProgressBarLoaded As System.Windows.Forms.ProgressBar
    Friend WithEvents DateTimePickerHour As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerDay As System.Windows.Forms.DateTimePicker

End Class
