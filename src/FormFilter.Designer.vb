Partial Class FormFilter
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxFullWeek As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFullDay As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFullHour As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownTo7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelTo As System.Windows.Forms.Label
    Friend WithEvents LabelFrom As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownTo1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFilter))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBoxFullWeek = New System.Windows.Forms.CheckBox
        Me.CheckBoxFullDay = New System.Windows.Forms.CheckBox
        Me.CheckBoxFullHour = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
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
        Me.GroupBox1.Controls.Add(Me.Label1)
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
        'FormFilter
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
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
        Me.Name = "FormFilter"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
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

End Class
