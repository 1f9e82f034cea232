Option Strict Off
Option Explicit On 
Partial Public Class FormOption
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ生成のコード "
#End Region
#Region "Code Windows Form Designer"
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormOption))
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.TabControlOptions = New System.Windows.Forms.TabControl
        Me.TabPageDir = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBoxLocale = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ComboBoxPort = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextDatalogDir = New System.Windows.Forms.TextBox
        Me.ButtonDir1 = New System.Windows.Forms.Button
        Me.ButtonDir2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextGraphDir = New System.Windows.Forms.TextBox
        Me.TabPageFilter = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBoxFullWeek = New System.Windows.Forms.CheckBox
        Me.CheckBoxFullDay = New System.Windows.Forms.CheckBox
        Me.CheckBoxFullHour = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericUpDownTo7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownTo6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownTo5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownTo4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownTo3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownTo2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownFrom7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownFrom6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownFrom5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownFrom4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownFrom3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownFrom2 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.LabelTo = New System.Windows.Forms.Label
        Me.LabelFrom = New System.Windows.Forms.Label
        Me.NumericUpDownTo1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownFrom1 = New System.Windows.Forms.NumericUpDown
        Me.TabControlOptions.SuspendLayout()
        Me.TabPageDir.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPageFilter.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownTo7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFrom7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFrom6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFrom5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFrom4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFrom3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFrom2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFrom1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleDescription = resources.GetString("ButtonCancel.AccessibleDescription")
        Me.ButtonCancel.AccessibleName = resources.GetString("ButtonCancel.AccessibleName")
        Me.ButtonCancel.Anchor = CType(resources.GetObject("ButtonCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.BackgroundImage = CType(resources.GetObject("ButtonCancel.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Dock = CType(resources.GetObject("ButtonCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonCancel.Enabled = CType(resources.GetObject("ButtonCancel.Enabled"), Boolean)
        Me.ButtonCancel.FlatStyle = CType(resources.GetObject("ButtonCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonCancel.Font = CType(resources.GetObject("ButtonCancel.Font"), System.Drawing.Font)
        Me.ButtonCancel.Image = CType(resources.GetObject("ButtonCancel.Image"), System.Drawing.Image)
        Me.ButtonCancel.ImageAlign = CType(resources.GetObject("ButtonCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCancel.ImageIndex = CType(resources.GetObject("ButtonCancel.ImageIndex"), Integer)
        Me.ButtonCancel.ImeMode = CType(resources.GetObject("ButtonCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonCancel.Location = CType(resources.GetObject("ButtonCancel.Location"), System.Drawing.Point)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.RightToLeft = CType(resources.GetObject("ButtonCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonCancel.Size = CType(resources.GetObject("ButtonCancel.Size"), System.Drawing.Size)
        Me.ButtonCancel.TabIndex = CType(resources.GetObject("ButtonCancel.TabIndex"), Integer)
        Me.ButtonCancel.Text = resources.GetString("ButtonCancel.Text")
        Me.ButtonCancel.TextAlign = CType(resources.GetObject("ButtonCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCancel.Visible = CType(resources.GetObject("ButtonCancel.Visible"), Boolean)
        '
        'ButtonOk
        '
        Me.ButtonOk.AccessibleDescription = resources.GetString("ButtonOk.AccessibleDescription")
        Me.ButtonOk.AccessibleName = resources.GetString("ButtonOk.AccessibleName")
        Me.ButtonOk.Anchor = CType(resources.GetObject("ButtonOk.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.BackgroundImage = CType(resources.GetObject("ButtonOk.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOk.Dock = CType(resources.GetObject("ButtonOk.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonOk.Enabled = CType(resources.GetObject("ButtonOk.Enabled"), Boolean)
        Me.ButtonOk.FlatStyle = CType(resources.GetObject("ButtonOk.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonOk.Font = CType(resources.GetObject("ButtonOk.Font"), System.Drawing.Font)
        Me.ButtonOk.Image = CType(resources.GetObject("ButtonOk.Image"), System.Drawing.Image)
        Me.ButtonOk.ImageAlign = CType(resources.GetObject("ButtonOk.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonOk.ImageIndex = CType(resources.GetObject("ButtonOk.ImageIndex"), Integer)
        Me.ButtonOk.ImeMode = CType(resources.GetObject("ButtonOk.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonOk.Location = CType(resources.GetObject("ButtonOk.Location"), System.Drawing.Point)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.RightToLeft = CType(resources.GetObject("ButtonOk.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonOk.Size = CType(resources.GetObject("ButtonOk.Size"), System.Drawing.Size)
        Me.ButtonOk.TabIndex = CType(resources.GetObject("ButtonOk.TabIndex"), Integer)
        Me.ButtonOk.Text = resources.GetString("ButtonOk.Text")
        Me.ButtonOk.TextAlign = CType(resources.GetObject("ButtonOk.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonOk.Visible = CType(resources.GetObject("ButtonOk.Visible"), Boolean)
        '
        'TabControlOptions
        '
        Me.TabControlOptions.AccessibleDescription = resources.GetString("TabControlOptions.AccessibleDescription")
        Me.TabControlOptions.AccessibleName = resources.GetString("TabControlOptions.AccessibleName")
        Me.TabControlOptions.Alignment = CType(resources.GetObject("TabControlOptions.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControlOptions.Anchor = CType(resources.GetObject("TabControlOptions.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControlOptions.Appearance = CType(resources.GetObject("TabControlOptions.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControlOptions.BackgroundImage = CType(resources.GetObject("TabControlOptions.BackgroundImage"), System.Drawing.Image)
        Me.TabControlOptions.Controls.Add(Me.TabPageDir)
        Me.TabControlOptions.Controls.Add(Me.TabPageFilter)
        Me.TabControlOptions.Dock = CType(resources.GetObject("TabControlOptions.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControlOptions.Enabled = CType(resources.GetObject("TabControlOptions.Enabled"), Boolean)
        Me.TabControlOptions.Font = CType(resources.GetObject("TabControlOptions.Font"), System.Drawing.Font)
        Me.TabControlOptions.ImeMode = CType(resources.GetObject("TabControlOptions.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControlOptions.ItemSize = CType(resources.GetObject("TabControlOptions.ItemSize"), System.Drawing.Size)
        Me.TabControlOptions.Location = CType(resources.GetObject("TabControlOptions.Location"), System.Drawing.Point)
        Me.TabControlOptions.Multiline = True
        Me.TabControlOptions.Name = "TabControlOptions"
        Me.TabControlOptions.Padding = CType(resources.GetObject("TabControlOptions.Padding"), System.Drawing.Point)
        Me.TabControlOptions.RightToLeft = CType(resources.GetObject("TabControlOptions.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControlOptions.SelectedIndex = 0
        Me.TabControlOptions.ShowToolTips = CType(resources.GetObject("TabControlOptions.ShowToolTips"), Boolean)
        Me.TabControlOptions.Size = CType(resources.GetObject("TabControlOptions.Size"), System.Drawing.Size)
        Me.TabControlOptions.TabIndex = CType(resources.GetObject("TabControlOptions.TabIndex"), Integer)
        Me.TabControlOptions.Text = resources.GetString("TabControlOptions.Text")
        Me.TabControlOptions.Visible = CType(resources.GetObject("TabControlOptions.Visible"), Boolean)
        '
        'TabPageDir
        '
        Me.TabPageDir.AccessibleDescription = resources.GetString("TabPageDir.AccessibleDescription")
        Me.TabPageDir.AccessibleName = resources.GetString("TabPageDir.AccessibleName")
        Me.TabPageDir.Anchor = CType(resources.GetObject("TabPageDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPageDir.AutoScroll = CType(resources.GetObject("TabPageDir.AutoScroll"), Boolean)
        Me.TabPageDir.AutoScrollMargin = CType(resources.GetObject("TabPageDir.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPageDir.AutoScrollMinSize = CType(resources.GetObject("TabPageDir.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPageDir.BackgroundImage = CType(resources.GetObject("TabPageDir.BackgroundImage"), System.Drawing.Image)
        Me.TabPageDir.Controls.Add(Me.GroupBox5)
        Me.TabPageDir.Controls.Add(Me.GroupBox4)
        Me.TabPageDir.Controls.Add(Me.GroupBox3)
        Me.TabPageDir.Dock = CType(resources.GetObject("TabPageDir.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPageDir.Enabled = CType(resources.GetObject("TabPageDir.Enabled"), Boolean)
        Me.TabPageDir.Font = CType(resources.GetObject("TabPageDir.Font"), System.Drawing.Font)
        Me.TabPageDir.ImageIndex = CType(resources.GetObject("TabPageDir.ImageIndex"), Integer)
        Me.TabPageDir.ImeMode = CType(resources.GetObject("TabPageDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPageDir.Location = CType(resources.GetObject("TabPageDir.Location"), System.Drawing.Point)
        Me.TabPageDir.Name = "TabPageDir"
        Me.TabPageDir.RightToLeft = CType(resources.GetObject("TabPageDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPageDir.Size = CType(resources.GetObject("TabPageDir.Size"), System.Drawing.Size)
        Me.TabPageDir.TabIndex = CType(resources.GetObject("TabPageDir.TabIndex"), Integer)
        Me.TabPageDir.Text = resources.GetString("TabPageDir.Text")
        Me.TabPageDir.ToolTipText = resources.GetString("TabPageDir.ToolTipText")
        Me.TabPageDir.Visible = CType(resources.GetObject("TabPageDir.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.ComboBoxLocale)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'ComboBoxLocale
        '
        Me.ComboBoxLocale.AccessibleDescription = resources.GetString("ComboBoxLocale.AccessibleDescription")
        Me.ComboBoxLocale.AccessibleName = resources.GetString("ComboBoxLocale.AccessibleName")
        Me.ComboBoxLocale.Anchor = CType(resources.GetObject("ComboBoxLocale.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxLocale.BackgroundImage = CType(resources.GetObject("ComboBoxLocale.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxLocale.Dock = CType(resources.GetObject("ComboBoxLocale.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxLocale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLocale.Enabled = CType(resources.GetObject("ComboBoxLocale.Enabled"), Boolean)
        Me.ComboBoxLocale.Font = CType(resources.GetObject("ComboBoxLocale.Font"), System.Drawing.Font)
        Me.ComboBoxLocale.ImeMode = CType(resources.GetObject("ComboBoxLocale.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxLocale.IntegralHeight = CType(resources.GetObject("ComboBoxLocale.IntegralHeight"), Boolean)
        Me.ComboBoxLocale.ItemHeight = CType(resources.GetObject("ComboBoxLocale.ItemHeight"), Integer)
        Me.ComboBoxLocale.Items.AddRange(New Object() {resources.GetString("ComboBoxLocale.Items"), resources.GetString("ComboBoxLocale.Items1"), resources.GetString("ComboBoxLocale.Items2"), resources.GetString("ComboBoxLocale.Items3")})
        Me.ComboBoxLocale.Location = CType(resources.GetObject("ComboBoxLocale.Location"), System.Drawing.Point)
        Me.ComboBoxLocale.MaxDropDownItems = CType(resources.GetObject("ComboBoxLocale.MaxDropDownItems"), Integer)
        Me.ComboBoxLocale.MaxLength = CType(resources.GetObject("ComboBoxLocale.MaxLength"), Integer)
        Me.ComboBoxLocale.Name = "ComboBoxLocale"
        Me.ComboBoxLocale.RightToLeft = CType(resources.GetObject("ComboBoxLocale.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxLocale.Size = CType(resources.GetObject("ComboBoxLocale.Size"), System.Drawing.Size)
        Me.ComboBoxLocale.TabIndex = CType(resources.GetObject("ComboBoxLocale.TabIndex"), Integer)
        Me.ComboBoxLocale.Text = resources.GetString("ComboBoxLocale.Text")
        Me.ComboBoxLocale.Visible = CType(resources.GetObject("ComboBoxLocale.Visible"), Boolean)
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
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Controls.Add(Me.ComboBoxPort)
        Me.GroupBox4.Controls.Add(Me.Label3)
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
        'ComboBoxPort
        '
        Me.ComboBoxPort.AccessibleDescription = resources.GetString("ComboBoxPort.AccessibleDescription")
        Me.ComboBoxPort.AccessibleName = resources.GetString("ComboBoxPort.AccessibleName")
        Me.ComboBoxPort.Anchor = CType(resources.GetObject("ComboBoxPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxPort.BackgroundImage = CType(resources.GetObject("ComboBoxPort.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxPort.Dock = CType(resources.GetObject("ComboBoxPort.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPort.Enabled = CType(resources.GetObject("ComboBoxPort.Enabled"), Boolean)
        Me.ComboBoxPort.Font = CType(resources.GetObject("ComboBoxPort.Font"), System.Drawing.Font)
        Me.ComboBoxPort.ImeMode = CType(resources.GetObject("ComboBoxPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxPort.IntegralHeight = CType(resources.GetObject("ComboBoxPort.IntegralHeight"), Boolean)
        Me.ComboBoxPort.ItemHeight = CType(resources.GetObject("ComboBoxPort.ItemHeight"), Integer)
        Me.ComboBoxPort.Items.AddRange(New Object() {resources.GetString("ComboBoxPort.Items"), resources.GetString("ComboBoxPort.Items1"), resources.GetString("ComboBoxPort.Items2"), resources.GetString("ComboBoxPort.Items3"), resources.GetString("ComboBoxPort.Items4")})
        Me.ComboBoxPort.Location = CType(resources.GetObject("ComboBoxPort.Location"), System.Drawing.Point)
        Me.ComboBoxPort.MaxDropDownItems = CType(resources.GetObject("ComboBoxPort.MaxDropDownItems"), Integer)
        Me.ComboBoxPort.MaxLength = CType(resources.GetObject("ComboBoxPort.MaxLength"), Integer)
        Me.ComboBoxPort.Name = "ComboBoxPort"
        Me.ComboBoxPort.RightToLeft = CType(resources.GetObject("ComboBoxPort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxPort.Size = CType(resources.GetObject("ComboBoxPort.Size"), System.Drawing.Size)
        Me.ComboBoxPort.TabIndex = CType(resources.GetObject("ComboBoxPort.TabIndex"), Integer)
        Me.ComboBoxPort.Text = resources.GetString("ComboBoxPort.Text")
        Me.ComboBoxPort.Visible = CType(resources.GetObject("ComboBoxPort.Visible"), Boolean)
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
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.TextDatalogDir)
        Me.GroupBox3.Controls.Add(Me.ButtonDir1)
        Me.GroupBox3.Controls.Add(Me.ButtonDir2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TextGraphDir)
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
        'TextDatalogDir
        '
        Me.TextDatalogDir.AccessibleDescription = resources.GetString("TextDatalogDir.AccessibleDescription")
        Me.TextDatalogDir.AccessibleName = resources.GetString("TextDatalogDir.AccessibleName")
        Me.TextDatalogDir.Anchor = CType(resources.GetObject("TextDatalogDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextDatalogDir.AutoSize = CType(resources.GetObject("TextDatalogDir.AutoSize"), Boolean)
        Me.TextDatalogDir.BackgroundImage = CType(resources.GetObject("TextDatalogDir.BackgroundImage"), System.Drawing.Image)
        Me.TextDatalogDir.Dock = CType(resources.GetObject("TextDatalogDir.Dock"), System.Windows.Forms.DockStyle)
        Me.TextDatalogDir.Enabled = CType(resources.GetObject("TextDatalogDir.Enabled"), Boolean)
        Me.TextDatalogDir.Font = CType(resources.GetObject("TextDatalogDir.Font"), System.Drawing.Font)
        Me.TextDatalogDir.ImeMode = CType(resources.GetObject("TextDatalogDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextDatalogDir.Location = CType(resources.GetObject("TextDatalogDir.Location"), System.Drawing.Point)
        Me.TextDatalogDir.MaxLength = CType(resources.GetObject("TextDatalogDir.MaxLength"), Integer)
        Me.TextDatalogDir.Multiline = CType(resources.GetObject("TextDatalogDir.Multiline"), Boolean)
        Me.TextDatalogDir.Name = "TextDatalogDir"
        Me.TextDatalogDir.PasswordChar = CType(resources.GetObject("TextDatalogDir.PasswordChar"), Char)
        Me.TextDatalogDir.ReadOnly = True
        Me.TextDatalogDir.RightToLeft = CType(resources.GetObject("TextDatalogDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextDatalogDir.ScrollBars = CType(resources.GetObject("TextDatalogDir.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextDatalogDir.Size = CType(resources.GetObject("TextDatalogDir.Size"), System.Drawing.Size)
        Me.TextDatalogDir.TabIndex = CType(resources.GetObject("TextDatalogDir.TabIndex"), Integer)
        Me.TextDatalogDir.Text = resources.GetString("TextDatalogDir.Text")
        Me.TextDatalogDir.TextAlign = CType(resources.GetObject("TextDatalogDir.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextDatalogDir.Visible = CType(resources.GetObject("TextDatalogDir.Visible"), Boolean)
        Me.TextDatalogDir.WordWrap = CType(resources.GetObject("TextDatalogDir.WordWrap"), Boolean)
        '
        'ButtonDir1
        '
        Me.ButtonDir1.AccessibleDescription = resources.GetString("ButtonDir1.AccessibleDescription")
        Me.ButtonDir1.AccessibleName = resources.GetString("ButtonDir1.AccessibleName")
        Me.ButtonDir1.Anchor = CType(resources.GetObject("ButtonDir1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonDir1.BackgroundImage = CType(resources.GetObject("ButtonDir1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDir1.Dock = CType(resources.GetObject("ButtonDir1.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonDir1.Enabled = CType(resources.GetObject("ButtonDir1.Enabled"), Boolean)
        Me.ButtonDir1.FlatStyle = CType(resources.GetObject("ButtonDir1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonDir1.Font = CType(resources.GetObject("ButtonDir1.Font"), System.Drawing.Font)
        Me.ButtonDir1.Image = CType(resources.GetObject("ButtonDir1.Image"), System.Drawing.Image)
        Me.ButtonDir1.ImageAlign = CType(resources.GetObject("ButtonDir1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonDir1.ImageIndex = CType(resources.GetObject("ButtonDir1.ImageIndex"), Integer)
        Me.ButtonDir1.ImeMode = CType(resources.GetObject("ButtonDir1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonDir1.Location = CType(resources.GetObject("ButtonDir1.Location"), System.Drawing.Point)
        Me.ButtonDir1.Name = "ButtonDir1"
        Me.ButtonDir1.RightToLeft = CType(resources.GetObject("ButtonDir1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonDir1.Size = CType(resources.GetObject("ButtonDir1.Size"), System.Drawing.Size)
        Me.ButtonDir1.TabIndex = CType(resources.GetObject("ButtonDir1.TabIndex"), Integer)
        Me.ButtonDir1.Text = resources.GetString("ButtonDir1.Text")
        Me.ButtonDir1.TextAlign = CType(resources.GetObject("ButtonDir1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonDir1.Visible = CType(resources.GetObject("ButtonDir1.Visible"), Boolean)
        '
        'ButtonDir2
        '
        Me.ButtonDir2.AccessibleDescription = resources.GetString("ButtonDir2.AccessibleDescription")
        Me.ButtonDir2.AccessibleName = resources.GetString("ButtonDir2.AccessibleName")
        Me.ButtonDir2.Anchor = CType(resources.GetObject("ButtonDir2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonDir2.BackgroundImage = CType(resources.GetObject("ButtonDir2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDir2.Dock = CType(resources.GetObject("ButtonDir2.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonDir2.Enabled = CType(resources.GetObject("ButtonDir2.Enabled"), Boolean)
        Me.ButtonDir2.FlatStyle = CType(resources.GetObject("ButtonDir2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonDir2.Font = CType(resources.GetObject("ButtonDir2.Font"), System.Drawing.Font)
        Me.ButtonDir2.Image = CType(resources.GetObject("ButtonDir2.Image"), System.Drawing.Image)
        Me.ButtonDir2.ImageAlign = CType(resources.GetObject("ButtonDir2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonDir2.ImageIndex = CType(resources.GetObject("ButtonDir2.ImageIndex"), Integer)
        Me.ButtonDir2.ImeMode = CType(resources.GetObject("ButtonDir2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonDir2.Location = CType(resources.GetObject("ButtonDir2.Location"), System.Drawing.Point)
        Me.ButtonDir2.Name = "ButtonDir2"
        Me.ButtonDir2.RightToLeft = CType(resources.GetObject("ButtonDir2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonDir2.Size = CType(resources.GetObject("ButtonDir2.Size"), System.Drawing.Size)
        Me.ButtonDir2.TabIndex = CType(resources.GetObject("ButtonDir2.TabIndex"), Integer)
        Me.ButtonDir2.Text = resources.GetString("ButtonDir2.Text")
        Me.ButtonDir2.TextAlign = CType(resources.GetObject("ButtonDir2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonDir2.Visible = CType(resources.GetObject("ButtonDir2.Visible"), Boolean)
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
        'TextGraphDir
        '
        Me.TextGraphDir.AccessibleDescription = resources.GetString("TextGraphDir.AccessibleDescription")
        Me.TextGraphDir.AccessibleName = resources.GetString("TextGraphDir.AccessibleName")
        Me.TextGraphDir.Anchor = CType(resources.GetObject("TextGraphDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextGraphDir.AutoSize = CType(resources.GetObject("TextGraphDir.AutoSize"), Boolean)
        Me.TextGraphDir.BackgroundImage = CType(resources.GetObject("TextGraphDir.BackgroundImage"), System.Drawing.Image)
        Me.TextGraphDir.Dock = CType(resources.GetObject("TextGraphDir.Dock"), System.Windows.Forms.DockStyle)
        Me.TextGraphDir.Enabled = CType(resources.GetObject("TextGraphDir.Enabled"), Boolean)
        Me.TextGraphDir.Font = CType(resources.GetObject("TextGraphDir.Font"), System.Drawing.Font)
        Me.TextGraphDir.ImeMode = CType(resources.GetObject("TextGraphDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextGraphDir.Location = CType(resources.GetObject("TextGraphDir.Location"), System.Drawing.Point)
        Me.TextGraphDir.MaxLength = CType(resources.GetObject("TextGraphDir.MaxLength"), Integer)
        Me.TextGraphDir.Multiline = CType(resources.GetObject("TextGraphDir.Multiline"), Boolean)
        Me.TextGraphDir.Name = "TextGraphDir"
        Me.TextGraphDir.PasswordChar = CType(resources.GetObject("TextGraphDir.PasswordChar"), Char)
        Me.TextGraphDir.ReadOnly = True
        Me.TextGraphDir.RightToLeft = CType(resources.GetObject("TextGraphDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextGraphDir.ScrollBars = CType(resources.GetObject("TextGraphDir.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextGraphDir.Size = CType(resources.GetObject("TextGraphDir.Size"), System.Drawing.Size)
        Me.TextGraphDir.TabIndex = CType(resources.GetObject("TextGraphDir.TabIndex"), Integer)
        Me.TextGraphDir.Text = resources.GetString("TextGraphDir.Text")
        Me.TextGraphDir.TextAlign = CType(resources.GetObject("TextGraphDir.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextGraphDir.Visible = CType(resources.GetObject("TextGraphDir.Visible"), Boolean)
        Me.TextGraphDir.WordWrap = CType(resources.GetObject("TextGraphDir.WordWrap"), Boolean)
        '
        'TabPageFilter
        '
        Me.TabPageFilter.AccessibleDescription = resources.GetString("TabPageFilter.AccessibleDescription")
        Me.TabPageFilter.AccessibleName = resources.GetString("TabPageFilter.AccessibleName")
        Me.TabPageFilter.Anchor = CType(resources.GetObject("TabPageFilter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPageFilter.AutoScroll = CType(resources.GetObject("TabPageFilter.AutoScroll"), Boolean)
        Me.TabPageFilter.AutoScrollMargin = CType(resources.GetObject("TabPageFilter.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPageFilter.AutoScrollMinSize = CType(resources.GetObject("TabPageFilter.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPageFilter.BackgroundImage = CType(resources.GetObject("TabPageFilter.BackgroundImage"), System.Drawing.Image)
        Me.TabPageFilter.Controls.Add(Me.GroupBox2)
        Me.TabPageFilter.Controls.Add(Me.GroupBox1)
        Me.TabPageFilter.Dock = CType(resources.GetObject("TabPageFilter.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPageFilter.Enabled = CType(resources.GetObject("TabPageFilter.Enabled"), Boolean)
        Me.TabPageFilter.Font = CType(resources.GetObject("TabPageFilter.Font"), System.Drawing.Font)
        Me.TabPageFilter.ImageIndex = CType(resources.GetObject("TabPageFilter.ImageIndex"), Integer)
        Me.TabPageFilter.ImeMode = CType(resources.GetObject("TabPageFilter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPageFilter.Location = CType(resources.GetObject("TabPageFilter.Location"), System.Drawing.Point)
        Me.TabPageFilter.Name = "TabPageFilter"
        Me.TabPageFilter.RightToLeft = CType(resources.GetObject("TabPageFilter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPageFilter.Size = CType(resources.GetObject("TabPageFilter.Size"), System.Drawing.Size)
        Me.TabPageFilter.TabIndex = CType(resources.GetObject("TabPageFilter.TabIndex"), Integer)
        Me.TabPageFilter.Text = resources.GetString("TabPageFilter.Text")
        Me.TabPageFilter.ToolTipText = resources.GetString("TabPageFilter.ToolTipText")
        Me.TabPageFilter.Visible = CType(resources.GetObject("TabPageFilter.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.CheckBoxFullWeek)
        Me.GroupBox2.Controls.Add(Me.CheckBoxFullDay)
        Me.GroupBox2.Controls.Add(Me.CheckBoxFullHour)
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
        'CheckBoxFullWeek
        '
        Me.CheckBoxFullWeek.AccessibleDescription = resources.GetString("CheckBoxFullWeek.AccessibleDescription")
        Me.CheckBoxFullWeek.AccessibleName = resources.GetString("CheckBoxFullWeek.AccessibleName")
        Me.CheckBoxFullWeek.Anchor = CType(resources.GetObject("CheckBoxFullWeek.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFullWeek.Appearance = CType(resources.GetObject("CheckBoxFullWeek.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxFullWeek.BackgroundImage = CType(resources.GetObject("CheckBoxFullWeek.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxFullWeek.CheckAlign = CType(resources.GetObject("CheckBoxFullWeek.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullWeek.Dock = CType(resources.GetObject("CheckBoxFullWeek.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxFullWeek.Enabled = CType(resources.GetObject("CheckBoxFullWeek.Enabled"), Boolean)
        Me.CheckBoxFullWeek.FlatStyle = CType(resources.GetObject("CheckBoxFullWeek.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxFullWeek.Font = CType(resources.GetObject("CheckBoxFullWeek.Font"), System.Drawing.Font)
        Me.CheckBoxFullWeek.Image = CType(resources.GetObject("CheckBoxFullWeek.Image"), System.Drawing.Image)
        Me.CheckBoxFullWeek.ImageAlign = CType(resources.GetObject("CheckBoxFullWeek.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullWeek.ImageIndex = CType(resources.GetObject("CheckBoxFullWeek.ImageIndex"), Integer)
        Me.CheckBoxFullWeek.ImeMode = CType(resources.GetObject("CheckBoxFullWeek.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxFullWeek.Location = CType(resources.GetObject("CheckBoxFullWeek.Location"), System.Drawing.Point)
        Me.CheckBoxFullWeek.Name = "CheckBoxFullWeek"
        Me.CheckBoxFullWeek.RightToLeft = CType(resources.GetObject("CheckBoxFullWeek.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxFullWeek.Size = CType(resources.GetObject("CheckBoxFullWeek.Size"), System.Drawing.Size)
        Me.CheckBoxFullWeek.TabIndex = CType(resources.GetObject("CheckBoxFullWeek.TabIndex"), Integer)
        Me.CheckBoxFullWeek.Text = resources.GetString("CheckBoxFullWeek.Text")
        Me.CheckBoxFullWeek.TextAlign = CType(resources.GetObject("CheckBoxFullWeek.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullWeek.Visible = CType(resources.GetObject("CheckBoxFullWeek.Visible"), Boolean)
        '
        'CheckBoxFullDay
        '
        Me.CheckBoxFullDay.AccessibleDescription = resources.GetString("CheckBoxFullDay.AccessibleDescription")
        Me.CheckBoxFullDay.AccessibleName = resources.GetString("CheckBoxFullDay.AccessibleName")
        Me.CheckBoxFullDay.Anchor = CType(resources.GetObject("CheckBoxFullDay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFullDay.Appearance = CType(resources.GetObject("CheckBoxFullDay.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxFullDay.BackgroundImage = CType(resources.GetObject("CheckBoxFullDay.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxFullDay.CheckAlign = CType(resources.GetObject("CheckBoxFullDay.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullDay.Dock = CType(resources.GetObject("CheckBoxFullDay.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxFullDay.Enabled = CType(resources.GetObject("CheckBoxFullDay.Enabled"), Boolean)
        Me.CheckBoxFullDay.FlatStyle = CType(resources.GetObject("CheckBoxFullDay.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxFullDay.Font = CType(resources.GetObject("CheckBoxFullDay.Font"), System.Drawing.Font)
        Me.CheckBoxFullDay.Image = CType(resources.GetObject("CheckBoxFullDay.Image"), System.Drawing.Image)
        Me.CheckBoxFullDay.ImageAlign = CType(resources.GetObject("CheckBoxFullDay.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullDay.ImageIndex = CType(resources.GetObject("CheckBoxFullDay.ImageIndex"), Integer)
        Me.CheckBoxFullDay.ImeMode = CType(resources.GetObject("CheckBoxFullDay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxFullDay.Location = CType(resources.GetObject("CheckBoxFullDay.Location"), System.Drawing.Point)
        Me.CheckBoxFullDay.Name = "CheckBoxFullDay"
        Me.CheckBoxFullDay.RightToLeft = CType(resources.GetObject("CheckBoxFullDay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxFullDay.Size = CType(resources.GetObject("CheckBoxFullDay.Size"), System.Drawing.Size)
        Me.CheckBoxFullDay.TabIndex = CType(resources.GetObject("CheckBoxFullDay.TabIndex"), Integer)
        Me.CheckBoxFullDay.Text = resources.GetString("CheckBoxFullDay.Text")
        Me.CheckBoxFullDay.TextAlign = CType(resources.GetObject("CheckBoxFullDay.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullDay.Visible = CType(resources.GetObject("CheckBoxFullDay.Visible"), Boolean)
        '
        'CheckBoxFullHour
        '
        Me.CheckBoxFullHour.AccessibleDescription = resources.GetString("CheckBoxFullHour.AccessibleDescription")
        Me.CheckBoxFullHour.AccessibleName = resources.GetString("CheckBoxFullHour.AccessibleName")
        Me.CheckBoxFullHour.Anchor = CType(resources.GetObject("CheckBoxFullHour.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFullHour.Appearance = CType(resources.GetObject("CheckBoxFullHour.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxFullHour.BackgroundImage = CType(resources.GetObject("CheckBoxFullHour.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxFullHour.CheckAlign = CType(resources.GetObject("CheckBoxFullHour.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullHour.Dock = CType(resources.GetObject("CheckBoxFullHour.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxFullHour.Enabled = CType(resources.GetObject("CheckBoxFullHour.Enabled"), Boolean)
        Me.CheckBoxFullHour.FlatStyle = CType(resources.GetObject("CheckBoxFullHour.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxFullHour.Font = CType(resources.GetObject("CheckBoxFullHour.Font"), System.Drawing.Font)
        Me.CheckBoxFullHour.Image = CType(resources.GetObject("CheckBoxFullHour.Image"), System.Drawing.Image)
        Me.CheckBoxFullHour.ImageAlign = CType(resources.GetObject("CheckBoxFullHour.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullHour.ImageIndex = CType(resources.GetObject("CheckBoxFullHour.ImageIndex"), Integer)
        Me.CheckBoxFullHour.ImeMode = CType(resources.GetObject("CheckBoxFullHour.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxFullHour.Location = CType(resources.GetObject("CheckBoxFullHour.Location"), System.Drawing.Point)
        Me.CheckBoxFullHour.Name = "CheckBoxFullHour"
        Me.CheckBoxFullHour.RightToLeft = CType(resources.GetObject("CheckBoxFullHour.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxFullHour.Size = CType(resources.GetObject("CheckBoxFullHour.Size"), System.Drawing.Size)
        Me.CheckBoxFullHour.TabIndex = CType(resources.GetObject("CheckBoxFullHour.TabIndex"), Integer)
        Me.CheckBoxFullHour.Text = resources.GetString("CheckBoxFullHour.Text")
        Me.CheckBoxFullHour.TextAlign = CType(resources.GetObject("CheckBoxFullHour.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFullHour.Visible = CType(resources.GetObject("CheckBoxFullHour.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownTo7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownTo6)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownTo5)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownTo4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownTo3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownTo2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownFrom7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownFrom6)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownFrom5)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownFrom4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownFrom3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownFrom2)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.LabelTo)
        Me.GroupBox1.Controls.Add(Me.LabelFrom)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownTo1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownFrom1)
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
        'NumericUpDownTo7
        '
        Me.NumericUpDownTo7.AccessibleDescription = resources.GetString("NumericUpDownTo7.AccessibleDescription")
        Me.NumericUpDownTo7.AccessibleName = resources.GetString("NumericUpDownTo7.AccessibleName")
        Me.NumericUpDownTo7.Anchor = CType(resources.GetObject("NumericUpDownTo7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTo7.Dock = CType(resources.GetObject("NumericUpDownTo7.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTo7.Enabled = CType(resources.GetObject("NumericUpDownTo7.Enabled"), Boolean)
        Me.NumericUpDownTo7.Font = CType(resources.GetObject("NumericUpDownTo7.Font"), System.Drawing.Font)
        Me.NumericUpDownTo7.ImeMode = CType(resources.GetObject("NumericUpDownTo7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTo7.Location = CType(resources.GetObject("NumericUpDownTo7.Location"), System.Drawing.Point)
        Me.NumericUpDownTo7.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownTo7.Name = "NumericUpDownTo7"
        Me.NumericUpDownTo7.RightToLeft = CType(resources.GetObject("NumericUpDownTo7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTo7.Size = CType(resources.GetObject("NumericUpDownTo7.Size"), System.Drawing.Size)
        Me.NumericUpDownTo7.TabIndex = CType(resources.GetObject("NumericUpDownTo7.TabIndex"), Integer)
        Me.NumericUpDownTo7.TextAlign = CType(resources.GetObject("NumericUpDownTo7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTo7.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTo7.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTo7.UpDownAlign = CType(resources.GetObject("NumericUpDownTo7.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTo7.Visible = CType(resources.GetObject("NumericUpDownTo7.Visible"), Boolean)
        '
        'NumericUpDownTo6
        '
        Me.NumericUpDownTo6.AccessibleDescription = resources.GetString("NumericUpDownTo6.AccessibleDescription")
        Me.NumericUpDownTo6.AccessibleName = resources.GetString("NumericUpDownTo6.AccessibleName")
        Me.NumericUpDownTo6.Anchor = CType(resources.GetObject("NumericUpDownTo6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTo6.Dock = CType(resources.GetObject("NumericUpDownTo6.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTo6.Enabled = CType(resources.GetObject("NumericUpDownTo6.Enabled"), Boolean)
        Me.NumericUpDownTo6.Font = CType(resources.GetObject("NumericUpDownTo6.Font"), System.Drawing.Font)
        Me.NumericUpDownTo6.ImeMode = CType(resources.GetObject("NumericUpDownTo6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTo6.Location = CType(resources.GetObject("NumericUpDownTo6.Location"), System.Drawing.Point)
        Me.NumericUpDownTo6.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownTo6.Name = "NumericUpDownTo6"
        Me.NumericUpDownTo6.RightToLeft = CType(resources.GetObject("NumericUpDownTo6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTo6.Size = CType(resources.GetObject("NumericUpDownTo6.Size"), System.Drawing.Size)
        Me.NumericUpDownTo6.TabIndex = CType(resources.GetObject("NumericUpDownTo6.TabIndex"), Integer)
        Me.NumericUpDownTo6.TextAlign = CType(resources.GetObject("NumericUpDownTo6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTo6.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTo6.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTo6.UpDownAlign = CType(resources.GetObject("NumericUpDownTo6.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTo6.Visible = CType(resources.GetObject("NumericUpDownTo6.Visible"), Boolean)
        '
        'NumericUpDownTo5
        '
        Me.NumericUpDownTo5.AccessibleDescription = resources.GetString("NumericUpDownTo5.AccessibleDescription")
        Me.NumericUpDownTo5.AccessibleName = resources.GetString("NumericUpDownTo5.AccessibleName")
        Me.NumericUpDownTo5.Anchor = CType(resources.GetObject("NumericUpDownTo5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTo5.Dock = CType(resources.GetObject("NumericUpDownTo5.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTo5.Enabled = CType(resources.GetObject("NumericUpDownTo5.Enabled"), Boolean)
        Me.NumericUpDownTo5.Font = CType(resources.GetObject("NumericUpDownTo5.Font"), System.Drawing.Font)
        Me.NumericUpDownTo5.ImeMode = CType(resources.GetObject("NumericUpDownTo5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTo5.Location = CType(resources.GetObject("NumericUpDownTo5.Location"), System.Drawing.Point)
        Me.NumericUpDownTo5.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownTo5.Name = "NumericUpDownTo5"
        Me.NumericUpDownTo5.RightToLeft = CType(resources.GetObject("NumericUpDownTo5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTo5.Size = CType(resources.GetObject("NumericUpDownTo5.Size"), System.Drawing.Size)
        Me.NumericUpDownTo5.TabIndex = CType(resources.GetObject("NumericUpDownTo5.TabIndex"), Integer)
        Me.NumericUpDownTo5.TextAlign = CType(resources.GetObject("NumericUpDownTo5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTo5.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTo5.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTo5.UpDownAlign = CType(resources.GetObject("NumericUpDownTo5.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTo5.Visible = CType(resources.GetObject("NumericUpDownTo5.Visible"), Boolean)
        '
        'NumericUpDownTo4
        '
        Me.NumericUpDownTo4.AccessibleDescription = resources.GetString("NumericUpDownTo4.AccessibleDescription")
        Me.NumericUpDownTo4.AccessibleName = resources.GetString("NumericUpDownTo4.AccessibleName")
        Me.NumericUpDownTo4.Anchor = CType(resources.GetObject("NumericUpDownTo4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTo4.Dock = CType(resources.GetObject("NumericUpDownTo4.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTo4.Enabled = CType(resources.GetObject("NumericUpDownTo4.Enabled"), Boolean)
        Me.NumericUpDownTo4.Font = CType(resources.GetObject("NumericUpDownTo4.Font"), System.Drawing.Font)
        Me.NumericUpDownTo4.ImeMode = CType(resources.GetObject("NumericUpDownTo4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTo4.Location = CType(resources.GetObject("NumericUpDownTo4.Location"), System.Drawing.Point)
        Me.NumericUpDownTo4.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownTo4.Name = "NumericUpDownTo4"
        Me.NumericUpDownTo4.RightToLeft = CType(resources.GetObject("NumericUpDownTo4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTo4.Size = CType(resources.GetObject("NumericUpDownTo4.Size"), System.Drawing.Size)
        Me.NumericUpDownTo4.TabIndex = CType(resources.GetObject("NumericUpDownTo4.TabIndex"), Integer)
        Me.NumericUpDownTo4.TextAlign = CType(resources.GetObject("NumericUpDownTo4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTo4.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTo4.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTo4.UpDownAlign = CType(resources.GetObject("NumericUpDownTo4.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTo4.Visible = CType(resources.GetObject("NumericUpDownTo4.Visible"), Boolean)
        '
        'NumericUpDownTo3
        '
        Me.NumericUpDownTo3.AccessibleDescription = resources.GetString("NumericUpDownTo3.AccessibleDescription")
        Me.NumericUpDownTo3.AccessibleName = resources.GetString("NumericUpDownTo3.AccessibleName")
        Me.NumericUpDownTo3.Anchor = CType(resources.GetObject("NumericUpDownTo3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTo3.Dock = CType(resources.GetObject("NumericUpDownTo3.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTo3.Enabled = CType(resources.GetObject("NumericUpDownTo3.Enabled"), Boolean)
        Me.NumericUpDownTo3.Font = CType(resources.GetObject("NumericUpDownTo3.Font"), System.Drawing.Font)
        Me.NumericUpDownTo3.ImeMode = CType(resources.GetObject("NumericUpDownTo3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTo3.Location = CType(resources.GetObject("NumericUpDownTo3.Location"), System.Drawing.Point)
        Me.NumericUpDownTo3.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownTo3.Name = "NumericUpDownTo3"
        Me.NumericUpDownTo3.RightToLeft = CType(resources.GetObject("NumericUpDownTo3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTo3.Size = CType(resources.GetObject("NumericUpDownTo3.Size"), System.Drawing.Size)
        Me.NumericUpDownTo3.TabIndex = CType(resources.GetObject("NumericUpDownTo3.TabIndex"), Integer)
        Me.NumericUpDownTo3.TextAlign = CType(resources.GetObject("NumericUpDownTo3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTo3.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTo3.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTo3.UpDownAlign = CType(resources.GetObject("NumericUpDownTo3.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTo3.Visible = CType(resources.GetObject("NumericUpDownTo3.Visible"), Boolean)
        '
        'NumericUpDownTo2
        '
        Me.NumericUpDownTo2.AccessibleDescription = resources.GetString("NumericUpDownTo2.AccessibleDescription")
        Me.NumericUpDownTo2.AccessibleName = resources.GetString("NumericUpDownTo2.AccessibleName")
        Me.NumericUpDownTo2.Anchor = CType(resources.GetObject("NumericUpDownTo2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTo2.Dock = CType(resources.GetObject("NumericUpDownTo2.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTo2.Enabled = CType(resources.GetObject("NumericUpDownTo2.Enabled"), Boolean)
        Me.NumericUpDownTo2.Font = CType(resources.GetObject("NumericUpDownTo2.Font"), System.Drawing.Font)
        Me.NumericUpDownTo2.ImeMode = CType(resources.GetObject("NumericUpDownTo2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTo2.Location = CType(resources.GetObject("NumericUpDownTo2.Location"), System.Drawing.Point)
        Me.NumericUpDownTo2.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownTo2.Name = "NumericUpDownTo2"
        Me.NumericUpDownTo2.RightToLeft = CType(resources.GetObject("NumericUpDownTo2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTo2.Size = CType(resources.GetObject("NumericUpDownTo2.Size"), System.Drawing.Size)
        Me.NumericUpDownTo2.TabIndex = CType(resources.GetObject("NumericUpDownTo2.TabIndex"), Integer)
        Me.NumericUpDownTo2.TextAlign = CType(resources.GetObject("NumericUpDownTo2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTo2.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTo2.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTo2.UpDownAlign = CType(resources.GetObject("NumericUpDownTo2.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTo2.Visible = CType(resources.GetObject("NumericUpDownTo2.Visible"), Boolean)
        '
        'NumericUpDownFrom7
        '
        Me.NumericUpDownFrom7.AccessibleDescription = resources.GetString("NumericUpDownFrom7.AccessibleDescription")
        Me.NumericUpDownFrom7.AccessibleName = resources.GetString("NumericUpDownFrom7.AccessibleName")
        Me.NumericUpDownFrom7.Anchor = CType(resources.GetObject("NumericUpDownFrom7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFrom7.Dock = CType(resources.GetObject("NumericUpDownFrom7.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFrom7.Enabled = CType(resources.GetObject("NumericUpDownFrom7.Enabled"), Boolean)
        Me.NumericUpDownFrom7.Font = CType(resources.GetObject("NumericUpDownFrom7.Font"), System.Drawing.Font)
        Me.NumericUpDownFrom7.ImeMode = CType(resources.GetObject("NumericUpDownFrom7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFrom7.Location = CType(resources.GetObject("NumericUpDownFrom7.Location"), System.Drawing.Point)
        Me.NumericUpDownFrom7.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownFrom7.Name = "NumericUpDownFrom7"
        Me.NumericUpDownFrom7.RightToLeft = CType(resources.GetObject("NumericUpDownFrom7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFrom7.Size = CType(resources.GetObject("NumericUpDownFrom7.Size"), System.Drawing.Size)
        Me.NumericUpDownFrom7.TabIndex = CType(resources.GetObject("NumericUpDownFrom7.TabIndex"), Integer)
        Me.NumericUpDownFrom7.TextAlign = CType(resources.GetObject("NumericUpDownFrom7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFrom7.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFrom7.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFrom7.UpDownAlign = CType(resources.GetObject("NumericUpDownFrom7.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFrom7.Visible = CType(resources.GetObject("NumericUpDownFrom7.Visible"), Boolean)
        '
        'NumericUpDownFrom6
        '
        Me.NumericUpDownFrom6.AccessibleDescription = resources.GetString("NumericUpDownFrom6.AccessibleDescription")
        Me.NumericUpDownFrom6.AccessibleName = resources.GetString("NumericUpDownFrom6.AccessibleName")
        Me.NumericUpDownFrom6.Anchor = CType(resources.GetObject("NumericUpDownFrom6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFrom6.Dock = CType(resources.GetObject("NumericUpDownFrom6.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFrom6.Enabled = CType(resources.GetObject("NumericUpDownFrom6.Enabled"), Boolean)
        Me.NumericUpDownFrom6.Font = CType(resources.GetObject("NumericUpDownFrom6.Font"), System.Drawing.Font)
        Me.NumericUpDownFrom6.ImeMode = CType(resources.GetObject("NumericUpDownFrom6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFrom6.Location = CType(resources.GetObject("NumericUpDownFrom6.Location"), System.Drawing.Point)
        Me.NumericUpDownFrom6.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownFrom6.Name = "NumericUpDownFrom6"
        Me.NumericUpDownFrom6.RightToLeft = CType(resources.GetObject("NumericUpDownFrom6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFrom6.Size = CType(resources.GetObject("NumericUpDownFrom6.Size"), System.Drawing.Size)
        Me.NumericUpDownFrom6.TabIndex = CType(resources.GetObject("NumericUpDownFrom6.TabIndex"), Integer)
        Me.NumericUpDownFrom6.TextAlign = CType(resources.GetObject("NumericUpDownFrom6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFrom6.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFrom6.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFrom6.UpDownAlign = CType(resources.GetObject("NumericUpDownFrom6.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFrom6.Visible = CType(resources.GetObject("NumericUpDownFrom6.Visible"), Boolean)
        '
        'NumericUpDownFrom5
        '
        Me.NumericUpDownFrom5.AccessibleDescription = resources.GetString("NumericUpDownFrom5.AccessibleDescription")
        Me.NumericUpDownFrom5.AccessibleName = resources.GetString("NumericUpDownFrom5.AccessibleName")
        Me.NumericUpDownFrom5.Anchor = CType(resources.GetObject("NumericUpDownFrom5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFrom5.Dock = CType(resources.GetObject("NumericUpDownFrom5.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFrom5.Enabled = CType(resources.GetObject("NumericUpDownFrom5.Enabled"), Boolean)
        Me.NumericUpDownFrom5.Font = CType(resources.GetObject("NumericUpDownFrom5.Font"), System.Drawing.Font)
        Me.NumericUpDownFrom5.ImeMode = CType(resources.GetObject("NumericUpDownFrom5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFrom5.Location = CType(resources.GetObject("NumericUpDownFrom5.Location"), System.Drawing.Point)
        Me.NumericUpDownFrom5.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownFrom5.Name = "NumericUpDownFrom5"
        Me.NumericUpDownFrom5.RightToLeft = CType(resources.GetObject("NumericUpDownFrom5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFrom5.Size = CType(resources.GetObject("NumericUpDownFrom5.Size"), System.Drawing.Size)
        Me.NumericUpDownFrom5.TabIndex = CType(resources.GetObject("NumericUpDownFrom5.TabIndex"), Integer)
        Me.NumericUpDownFrom5.TextAlign = CType(resources.GetObject("NumericUpDownFrom5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFrom5.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFrom5.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFrom5.UpDownAlign = CType(resources.GetObject("NumericUpDownFrom5.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFrom5.Visible = CType(resources.GetObject("NumericUpDownFrom5.Visible"), Boolean)
        '
        'NumericUpDownFrom4
        '
        Me.NumericUpDownFrom4.AccessibleDescription = resources.GetString("NumericUpDownFrom4.AccessibleDescription")
        Me.NumericUpDownFrom4.AccessibleName = resources.GetString("NumericUpDownFrom4.AccessibleName")
        Me.NumericUpDownFrom4.Anchor = CType(resources.GetObject("NumericUpDownFrom4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFrom4.Dock = CType(resources.GetObject("NumericUpDownFrom4.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFrom4.Enabled = CType(resources.GetObject("NumericUpDownFrom4.Enabled"), Boolean)
        Me.NumericUpDownFrom4.Font = CType(resources.GetObject("NumericUpDownFrom4.Font"), System.Drawing.Font)
        Me.NumericUpDownFrom4.ImeMode = CType(resources.GetObject("NumericUpDownFrom4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFrom4.Location = CType(resources.GetObject("NumericUpDownFrom4.Location"), System.Drawing.Point)
        Me.NumericUpDownFrom4.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownFrom4.Name = "NumericUpDownFrom4"
        Me.NumericUpDownFrom4.RightToLeft = CType(resources.GetObject("NumericUpDownFrom4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFrom4.Size = CType(resources.GetObject("NumericUpDownFrom4.Size"), System.Drawing.Size)
        Me.NumericUpDownFrom4.TabIndex = CType(resources.GetObject("NumericUpDownFrom4.TabIndex"), Integer)
        Me.NumericUpDownFrom4.TextAlign = CType(resources.GetObject("NumericUpDownFrom4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFrom4.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFrom4.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFrom4.UpDownAlign = CType(resources.GetObject("NumericUpDownFrom4.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFrom4.Visible = CType(resources.GetObject("NumericUpDownFrom4.Visible"), Boolean)
        '
        'NumericUpDownFrom3
        '
        Me.NumericUpDownFrom3.AccessibleDescription = resources.GetString("NumericUpDownFrom3.AccessibleDescription")
        Me.NumericUpDownFrom3.AccessibleName = resources.GetString("NumericUpDownFrom3.AccessibleName")
        Me.NumericUpDownFrom3.Anchor = CType(resources.GetObject("NumericUpDownFrom3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFrom3.Dock = CType(resources.GetObject("NumericUpDownFrom3.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFrom3.Enabled = CType(resources.GetObject("NumericUpDownFrom3.Enabled"), Boolean)
        Me.NumericUpDownFrom3.Font = CType(resources.GetObject("NumericUpDownFrom3.Font"), System.Drawing.Font)
        Me.NumericUpDownFrom3.ImeMode = CType(resources.GetObject("NumericUpDownFrom3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFrom3.Location = CType(resources.GetObject("NumericUpDownFrom3.Location"), System.Drawing.Point)
        Me.NumericUpDownFrom3.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownFrom3.Name = "NumericUpDownFrom3"
        Me.NumericUpDownFrom3.RightToLeft = CType(resources.GetObject("NumericUpDownFrom3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFrom3.Size = CType(resources.GetObject("NumericUpDownFrom3.Size"), System.Drawing.Size)
        Me.NumericUpDownFrom3.TabIndex = CType(resources.GetObject("NumericUpDownFrom3.TabIndex"), Integer)
        Me.NumericUpDownFrom3.TextAlign = CType(resources.GetObject("NumericUpDownFrom3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFrom3.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFrom3.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFrom3.UpDownAlign = CType(resources.GetObject("NumericUpDownFrom3.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFrom3.Visible = CType(resources.GetObject("NumericUpDownFrom3.Visible"), Boolean)
        '
        'NumericUpDownFrom2
        '
        Me.NumericUpDownFrom2.AccessibleDescription = resources.GetString("NumericUpDownFrom2.AccessibleDescription")
        Me.NumericUpDownFrom2.AccessibleName = resources.GetString("NumericUpDownFrom2.AccessibleName")
        Me.NumericUpDownFrom2.Anchor = CType(resources.GetObject("NumericUpDownFrom2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFrom2.Dock = CType(resources.GetObject("NumericUpDownFrom2.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFrom2.Enabled = CType(resources.GetObject("NumericUpDownFrom2.Enabled"), Boolean)
        Me.NumericUpDownFrom2.Font = CType(resources.GetObject("NumericUpDownFrom2.Font"), System.Drawing.Font)
        Me.NumericUpDownFrom2.ImeMode = CType(resources.GetObject("NumericUpDownFrom2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFrom2.Location = CType(resources.GetObject("NumericUpDownFrom2.Location"), System.Drawing.Point)
        Me.NumericUpDownFrom2.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownFrom2.Name = "NumericUpDownFrom2"
        Me.NumericUpDownFrom2.RightToLeft = CType(resources.GetObject("NumericUpDownFrom2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFrom2.Size = CType(resources.GetObject("NumericUpDownFrom2.Size"), System.Drawing.Size)
        Me.NumericUpDownFrom2.TabIndex = CType(resources.GetObject("NumericUpDownFrom2.TabIndex"), Integer)
        Me.NumericUpDownFrom2.TextAlign = CType(resources.GetObject("NumericUpDownFrom2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFrom2.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFrom2.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFrom2.UpDownAlign = CType(resources.GetObject("NumericUpDownFrom2.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFrom2.Visible = CType(resources.GetObject("NumericUpDownFrom2.Visible"), Boolean)
        '
        'CheckBox7
        '
        Me.CheckBox7.AccessibleDescription = resources.GetString("CheckBox7.AccessibleDescription")
        Me.CheckBox7.AccessibleName = resources.GetString("CheckBox7.AccessibleName")
        Me.CheckBox7.Anchor = CType(resources.GetObject("CheckBox7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox7.Appearance = CType(resources.GetObject("CheckBox7.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox7.BackgroundImage = CType(resources.GetObject("CheckBox7.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox7.CheckAlign = CType(resources.GetObject("CheckBox7.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox7.Dock = CType(resources.GetObject("CheckBox7.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox7.Enabled = CType(resources.GetObject("CheckBox7.Enabled"), Boolean)
        Me.CheckBox7.FlatStyle = CType(resources.GetObject("CheckBox7.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox7.Font = CType(resources.GetObject("CheckBox7.Font"), System.Drawing.Font)
        Me.CheckBox7.Image = CType(resources.GetObject("CheckBox7.Image"), System.Drawing.Image)
        Me.CheckBox7.ImageAlign = CType(resources.GetObject("CheckBox7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox7.ImageIndex = CType(resources.GetObject("CheckBox7.ImageIndex"), Integer)
        Me.CheckBox7.ImeMode = CType(resources.GetObject("CheckBox7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox7.Location = CType(resources.GetObject("CheckBox7.Location"), System.Drawing.Point)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.RightToLeft = CType(resources.GetObject("CheckBox7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox7.Size = CType(resources.GetObject("CheckBox7.Size"), System.Drawing.Size)
        Me.CheckBox7.TabIndex = CType(resources.GetObject("CheckBox7.TabIndex"), Integer)
        Me.CheckBox7.Text = resources.GetString("CheckBox7.Text")
        Me.CheckBox7.TextAlign = CType(resources.GetObject("CheckBox7.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox7.Visible = CType(resources.GetObject("CheckBox7.Visible"), Boolean)
        '
        'CheckBox6
        '
        Me.CheckBox6.AccessibleDescription = resources.GetString("CheckBox6.AccessibleDescription")
        Me.CheckBox6.AccessibleName = resources.GetString("CheckBox6.AccessibleName")
        Me.CheckBox6.Anchor = CType(resources.GetObject("CheckBox6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.Appearance = CType(resources.GetObject("CheckBox6.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox6.BackgroundImage = CType(resources.GetObject("CheckBox6.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox6.CheckAlign = CType(resources.GetObject("CheckBox6.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox6.Dock = CType(resources.GetObject("CheckBox6.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox6.Enabled = CType(resources.GetObject("CheckBox6.Enabled"), Boolean)
        Me.CheckBox6.FlatStyle = CType(resources.GetObject("CheckBox6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox6.Font = CType(resources.GetObject("CheckBox6.Font"), System.Drawing.Font)
        Me.CheckBox6.Image = CType(resources.GetObject("CheckBox6.Image"), System.Drawing.Image)
        Me.CheckBox6.ImageAlign = CType(resources.GetObject("CheckBox6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox6.ImageIndex = CType(resources.GetObject("CheckBox6.ImageIndex"), Integer)
        Me.CheckBox6.ImeMode = CType(resources.GetObject("CheckBox6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox6.Location = CType(resources.GetObject("CheckBox6.Location"), System.Drawing.Point)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.RightToLeft = CType(resources.GetObject("CheckBox6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox6.Size = CType(resources.GetObject("CheckBox6.Size"), System.Drawing.Size)
        Me.CheckBox6.TabIndex = CType(resources.GetObject("CheckBox6.TabIndex"), Integer)
        Me.CheckBox6.Text = resources.GetString("CheckBox6.Text")
        Me.CheckBox6.TextAlign = CType(resources.GetObject("CheckBox6.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox6.Visible = CType(resources.GetObject("CheckBox6.Visible"), Boolean)
        '
        'CheckBox5
        '
        Me.CheckBox5.AccessibleDescription = resources.GetString("CheckBox5.AccessibleDescription")
        Me.CheckBox5.AccessibleName = resources.GetString("CheckBox5.AccessibleName")
        Me.CheckBox5.Anchor = CType(resources.GetObject("CheckBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox5.Appearance = CType(resources.GetObject("CheckBox5.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox5.BackgroundImage = CType(resources.GetObject("CheckBox5.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox5.CheckAlign = CType(resources.GetObject("CheckBox5.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox5.Dock = CType(resources.GetObject("CheckBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox5.Enabled = CType(resources.GetObject("CheckBox5.Enabled"), Boolean)
        Me.CheckBox5.FlatStyle = CType(resources.GetObject("CheckBox5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox5.Font = CType(resources.GetObject("CheckBox5.Font"), System.Drawing.Font)
        Me.CheckBox5.Image = CType(resources.GetObject("CheckBox5.Image"), System.Drawing.Image)
        Me.CheckBox5.ImageAlign = CType(resources.GetObject("CheckBox5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox5.ImageIndex = CType(resources.GetObject("CheckBox5.ImageIndex"), Integer)
        Me.CheckBox5.ImeMode = CType(resources.GetObject("CheckBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox5.Location = CType(resources.GetObject("CheckBox5.Location"), System.Drawing.Point)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = CType(resources.GetObject("CheckBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox5.Size = CType(resources.GetObject("CheckBox5.Size"), System.Drawing.Size)
        Me.CheckBox5.TabIndex = CType(resources.GetObject("CheckBox5.TabIndex"), Integer)
        Me.CheckBox5.Text = resources.GetString("CheckBox5.Text")
        Me.CheckBox5.TextAlign = CType(resources.GetObject("CheckBox5.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox5.Visible = CType(resources.GetObject("CheckBox5.Visible"), Boolean)
        '
        'CheckBox4
        '
        Me.CheckBox4.AccessibleDescription = resources.GetString("CheckBox4.AccessibleDescription")
        Me.CheckBox4.AccessibleName = resources.GetString("CheckBox4.AccessibleName")
        Me.CheckBox4.Anchor = CType(resources.GetObject("CheckBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox4.Appearance = CType(resources.GetObject("CheckBox4.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox4.BackgroundImage = CType(resources.GetObject("CheckBox4.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox4.CheckAlign = CType(resources.GetObject("CheckBox4.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox4.Dock = CType(resources.GetObject("CheckBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox4.Enabled = CType(resources.GetObject("CheckBox4.Enabled"), Boolean)
        Me.CheckBox4.FlatStyle = CType(resources.GetObject("CheckBox4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox4.Font = CType(resources.GetObject("CheckBox4.Font"), System.Drawing.Font)
        Me.CheckBox4.Image = CType(resources.GetObject("CheckBox4.Image"), System.Drawing.Image)
        Me.CheckBox4.ImageAlign = CType(resources.GetObject("CheckBox4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox4.ImageIndex = CType(resources.GetObject("CheckBox4.ImageIndex"), Integer)
        Me.CheckBox4.ImeMode = CType(resources.GetObject("CheckBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox4.Location = CType(resources.GetObject("CheckBox4.Location"), System.Drawing.Point)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = CType(resources.GetObject("CheckBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox4.Size = CType(resources.GetObject("CheckBox4.Size"), System.Drawing.Size)
        Me.CheckBox4.TabIndex = CType(resources.GetObject("CheckBox4.TabIndex"), Integer)
        Me.CheckBox4.Text = resources.GetString("CheckBox4.Text")
        Me.CheckBox4.TextAlign = CType(resources.GetObject("CheckBox4.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox4.Visible = CType(resources.GetObject("CheckBox4.Visible"), Boolean)
        '
        'CheckBox3
        '
        Me.CheckBox3.AccessibleDescription = resources.GetString("CheckBox3.AccessibleDescription")
        Me.CheckBox3.AccessibleName = resources.GetString("CheckBox3.AccessibleName")
        Me.CheckBox3.Anchor = CType(resources.GetObject("CheckBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox3.Appearance = CType(resources.GetObject("CheckBox3.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox3.BackgroundImage = CType(resources.GetObject("CheckBox3.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox3.CheckAlign = CType(resources.GetObject("CheckBox3.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox3.Dock = CType(resources.GetObject("CheckBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox3.Enabled = CType(resources.GetObject("CheckBox3.Enabled"), Boolean)
        Me.CheckBox3.FlatStyle = CType(resources.GetObject("CheckBox3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox3.Font = CType(resources.GetObject("CheckBox3.Font"), System.Drawing.Font)
        Me.CheckBox3.Image = CType(resources.GetObject("CheckBox3.Image"), System.Drawing.Image)
        Me.CheckBox3.ImageAlign = CType(resources.GetObject("CheckBox3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox3.ImageIndex = CType(resources.GetObject("CheckBox3.ImageIndex"), Integer)
        Me.CheckBox3.ImeMode = CType(resources.GetObject("CheckBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox3.Location = CType(resources.GetObject("CheckBox3.Location"), System.Drawing.Point)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = CType(resources.GetObject("CheckBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox3.Size = CType(resources.GetObject("CheckBox3.Size"), System.Drawing.Size)
        Me.CheckBox3.TabIndex = CType(resources.GetObject("CheckBox3.TabIndex"), Integer)
        Me.CheckBox3.Text = resources.GetString("CheckBox3.Text")
        Me.CheckBox3.TextAlign = CType(resources.GetObject("CheckBox3.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox3.Visible = CType(resources.GetObject("CheckBox3.Visible"), Boolean)
        '
        'CheckBox2
        '
        Me.CheckBox2.AccessibleDescription = resources.GetString("CheckBox2.AccessibleDescription")
        Me.CheckBox2.AccessibleName = resources.GetString("CheckBox2.AccessibleName")
        Me.CheckBox2.Anchor = CType(resources.GetObject("CheckBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.Appearance = CType(resources.GetObject("CheckBox2.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox2.BackgroundImage = CType(resources.GetObject("CheckBox2.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox2.CheckAlign = CType(resources.GetObject("CheckBox2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox2.Dock = CType(resources.GetObject("CheckBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox2.Enabled = CType(resources.GetObject("CheckBox2.Enabled"), Boolean)
        Me.CheckBox2.FlatStyle = CType(resources.GetObject("CheckBox2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox2.Font = CType(resources.GetObject("CheckBox2.Font"), System.Drawing.Font)
        Me.CheckBox2.Image = CType(resources.GetObject("CheckBox2.Image"), System.Drawing.Image)
        Me.CheckBox2.ImageAlign = CType(resources.GetObject("CheckBox2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox2.ImageIndex = CType(resources.GetObject("CheckBox2.ImageIndex"), Integer)
        Me.CheckBox2.ImeMode = CType(resources.GetObject("CheckBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox2.Location = CType(resources.GetObject("CheckBox2.Location"), System.Drawing.Point)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = CType(resources.GetObject("CheckBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox2.Size = CType(resources.GetObject("CheckBox2.Size"), System.Drawing.Size)
        Me.CheckBox2.TabIndex = CType(resources.GetObject("CheckBox2.TabIndex"), Integer)
        Me.CheckBox2.Text = resources.GetString("CheckBox2.Text")
        Me.CheckBox2.TextAlign = CType(resources.GetObject("CheckBox2.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox2.Visible = CType(resources.GetObject("CheckBox2.Visible"), Boolean)
        '
        'CheckBox1
        '
        Me.CheckBox1.AccessibleDescription = resources.GetString("CheckBox1.AccessibleDescription")
        Me.CheckBox1.AccessibleName = resources.GetString("CheckBox1.AccessibleName")
        Me.CheckBox1.Anchor = CType(resources.GetObject("CheckBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.Appearance = CType(resources.GetObject("CheckBox1.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox1.BackgroundImage = CType(resources.GetObject("CheckBox1.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox1.CheckAlign = CType(resources.GetObject("CheckBox1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox1.Dock = CType(resources.GetObject("CheckBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox1.Enabled = CType(resources.GetObject("CheckBox1.Enabled"), Boolean)
        Me.CheckBox1.FlatStyle = CType(resources.GetObject("CheckBox1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox1.Font = CType(resources.GetObject("CheckBox1.Font"), System.Drawing.Font)
        Me.CheckBox1.Image = CType(resources.GetObject("CheckBox1.Image"), System.Drawing.Image)
        Me.CheckBox1.ImageAlign = CType(resources.GetObject("CheckBox1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox1.ImageIndex = CType(resources.GetObject("CheckBox1.ImageIndex"), Integer)
        Me.CheckBox1.ImeMode = CType(resources.GetObject("CheckBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox1.Location = CType(resources.GetObject("CheckBox1.Location"), System.Drawing.Point)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = CType(resources.GetObject("CheckBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox1.Size = CType(resources.GetObject("CheckBox1.Size"), System.Drawing.Size)
        Me.CheckBox1.TabIndex = CType(resources.GetObject("CheckBox1.TabIndex"), Integer)
        Me.CheckBox1.Text = resources.GetString("CheckBox1.Text")
        Me.CheckBox1.TextAlign = CType(resources.GetObject("CheckBox1.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox1.Visible = CType(resources.GetObject("CheckBox1.Visible"), Boolean)
        '
        'LabelTo
        '
        Me.LabelTo.AccessibleDescription = resources.GetString("LabelTo.AccessibleDescription")
        Me.LabelTo.AccessibleName = resources.GetString("LabelTo.AccessibleName")
        Me.LabelTo.Anchor = CType(resources.GetObject("LabelTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelTo.AutoSize = CType(resources.GetObject("LabelTo.AutoSize"), Boolean)
        Me.LabelTo.Dock = CType(resources.GetObject("LabelTo.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelTo.Enabled = CType(resources.GetObject("LabelTo.Enabled"), Boolean)
        Me.LabelTo.Font = CType(resources.GetObject("LabelTo.Font"), System.Drawing.Font)
        Me.LabelTo.Image = CType(resources.GetObject("LabelTo.Image"), System.Drawing.Image)
        Me.LabelTo.ImageAlign = CType(resources.GetObject("LabelTo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelTo.ImageIndex = CType(resources.GetObject("LabelTo.ImageIndex"), Integer)
        Me.LabelTo.ImeMode = CType(resources.GetObject("LabelTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelTo.Location = CType(resources.GetObject("LabelTo.Location"), System.Drawing.Point)
        Me.LabelTo.Name = "LabelTo"
        Me.LabelTo.RightToLeft = CType(resources.GetObject("LabelTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelTo.Size = CType(resources.GetObject("LabelTo.Size"), System.Drawing.Size)
        Me.LabelTo.TabIndex = CType(resources.GetObject("LabelTo.TabIndex"), Integer)
        Me.LabelTo.Text = resources.GetString("LabelTo.Text")
        Me.LabelTo.TextAlign = CType(resources.GetObject("LabelTo.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelTo.Visible = CType(resources.GetObject("LabelTo.Visible"), Boolean)
        '
        'LabelFrom
        '
        Me.LabelFrom.AccessibleDescription = resources.GetString("LabelFrom.AccessibleDescription")
        Me.LabelFrom.AccessibleName = resources.GetString("LabelFrom.AccessibleName")
        Me.LabelFrom.Anchor = CType(resources.GetObject("LabelFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelFrom.AutoSize = CType(resources.GetObject("LabelFrom.AutoSize"), Boolean)
        Me.LabelFrom.Dock = CType(resources.GetObject("LabelFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelFrom.Enabled = CType(resources.GetObject("LabelFrom.Enabled"), Boolean)
        Me.LabelFrom.Font = CType(resources.GetObject("LabelFrom.Font"), System.Drawing.Font)
        Me.LabelFrom.Image = CType(resources.GetObject("LabelFrom.Image"), System.Drawing.Image)
        Me.LabelFrom.ImageAlign = CType(resources.GetObject("LabelFrom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelFrom.ImageIndex = CType(resources.GetObject("LabelFrom.ImageIndex"), Integer)
        Me.LabelFrom.ImeMode = CType(resources.GetObject("LabelFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelFrom.Location = CType(resources.GetObject("LabelFrom.Location"), System.Drawing.Point)
        Me.LabelFrom.Name = "LabelFrom"
        Me.LabelFrom.RightToLeft = CType(resources.GetObject("LabelFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelFrom.Size = CType(resources.GetObject("LabelFrom.Size"), System.Drawing.Size)
        Me.LabelFrom.TabIndex = CType(resources.GetObject("LabelFrom.TabIndex"), Integer)
        Me.LabelFrom.Text = resources.GetString("LabelFrom.Text")
        Me.LabelFrom.TextAlign = CType(resources.GetObject("LabelFrom.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelFrom.Visible = CType(resources.GetObject("LabelFrom.Visible"), Boolean)
        '
        'NumericUpDownTo1
        '
        Me.NumericUpDownTo1.AccessibleDescription = resources.GetString("NumericUpDownTo1.AccessibleDescription")
        Me.NumericUpDownTo1.AccessibleName = resources.GetString("NumericUpDownTo1.AccessibleName")
        Me.NumericUpDownTo1.Anchor = CType(resources.GetObject("NumericUpDownTo1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTo1.Dock = CType(resources.GetObject("NumericUpDownTo1.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTo1.Enabled = CType(resources.GetObject("NumericUpDownTo1.Enabled"), Boolean)
        Me.NumericUpDownTo1.Font = CType(resources.GetObject("NumericUpDownTo1.Font"), System.Drawing.Font)
        Me.NumericUpDownTo1.ImeMode = CType(resources.GetObject("NumericUpDownTo1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTo1.Location = CType(resources.GetObject("NumericUpDownTo1.Location"), System.Drawing.Point)
        Me.NumericUpDownTo1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownTo1.Name = "NumericUpDownTo1"
        Me.NumericUpDownTo1.RightToLeft = CType(resources.GetObject("NumericUpDownTo1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTo1.Size = CType(resources.GetObject("NumericUpDownTo1.Size"), System.Drawing.Size)
        Me.NumericUpDownTo1.TabIndex = CType(resources.GetObject("NumericUpDownTo1.TabIndex"), Integer)
        Me.NumericUpDownTo1.TextAlign = CType(resources.GetObject("NumericUpDownTo1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTo1.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTo1.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTo1.UpDownAlign = CType(resources.GetObject("NumericUpDownTo1.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTo1.Visible = CType(resources.GetObject("NumericUpDownTo1.Visible"), Boolean)
        '
        'NumericUpDownFrom1
        '
        Me.NumericUpDownFrom1.AccessibleDescription = resources.GetString("NumericUpDownFrom1.AccessibleDescription")
        Me.NumericUpDownFrom1.AccessibleName = resources.GetString("NumericUpDownFrom1.AccessibleName")
        Me.NumericUpDownFrom1.Anchor = CType(resources.GetObject("NumericUpDownFrom1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFrom1.Dock = CType(resources.GetObject("NumericUpDownFrom1.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFrom1.Enabled = CType(resources.GetObject("NumericUpDownFrom1.Enabled"), Boolean)
        Me.NumericUpDownFrom1.Font = CType(resources.GetObject("NumericUpDownFrom1.Font"), System.Drawing.Font)
        Me.NumericUpDownFrom1.ImeMode = CType(resources.GetObject("NumericUpDownFrom1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFrom1.Location = CType(resources.GetObject("NumericUpDownFrom1.Location"), System.Drawing.Point)
        Me.NumericUpDownFrom1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownFrom1.Name = "NumericUpDownFrom1"
        Me.NumericUpDownFrom1.RightToLeft = CType(resources.GetObject("NumericUpDownFrom1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFrom1.Size = CType(resources.GetObject("NumericUpDownFrom1.Size"), System.Drawing.Size)
        Me.NumericUpDownFrom1.TabIndex = CType(resources.GetObject("NumericUpDownFrom1.TabIndex"), Integer)
        Me.NumericUpDownFrom1.TextAlign = CType(resources.GetObject("NumericUpDownFrom1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFrom1.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFrom1.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFrom1.UpDownAlign = CType(resources.GetObject("NumericUpDownFrom1.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFrom1.Visible = CType(resources.GetObject("NumericUpDownFrom1.Visible"), Boolean)
        '
        'FormOption
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControlOptions)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonCancel)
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
        Me.Name = "FormOption"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TabControlOptions.ResumeLayout(False)
        Me.TabPageDir.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPageFilter.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.NumericUpDownTo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFrom7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFrom6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFrom5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFrom4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFrom3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFrom2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFrom1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
