' Declares an options dialog as a Windows Forms form. The parameterless constructor builds the
' controls through InitializeComponent and then calls InitText. The two-argument constructor
' chains to it and then stores two Boolean flags. The declared controls include a tab control with
' pages TabPageDir and TabPageFilter, numbered From and To spinners, check boxes, text boxes,
' buttons, and port and locale combo boxes. Dispose releases the component container before the
' base form cleans up.
Partial Public Class FormOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set from the onlyDir constructor argument; it stays False when the parameterless constructor
    ''' is used on its own.
    ''' </summary>
    Private boOnlyDir As Boolean
    ''' <summary>
    ''' Set from the onlyFilter argument, with the same False default as boOnlyDir.
    ''' </summary>
    Private boOnlyFilter As Boolean

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' InitText runs after InitializeComponent, so the controls it may touch already exist.
        InitText()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal onlyDir As Boolean, ByVal onlyFilter As Boolean)
        ' Chaining to New() builds the controls and runs InitText before the flags are assigned.
        ' Code reached from InitText therefore sees both flags as False, even for New(True, True).
        Me.New()
        Me.boOnlyDir = onlyDir
        Me.boOnlyFilter = onlyFilter
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on an explicit Dispose, where disposing is True,
        ' and not on a finalizer call.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs whatever the value of disposing, so the form's own resources are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents TabControlOptions As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDir As System.Windows.Forms.TabPage
    Friend WithEvents TabPageFilter As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFrom As System.Windows.Forms.Label
    Friend WithEvents LabelTo As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The From spinners numbered 1 to 7 have matching To spinners with the same numbers.
    ''' </summary>
    Friend WithEvents NumericUpDownFrom1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownFrom2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFrom7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTo7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxFullHour As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFullDay As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFullWeek As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextDatalogDir As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextGraphDir As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDir2 As System.Windows.Forms.Button
    Friend WithEvents ButtonDir1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPort As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLocale As System.Windows.Forms.ComboBox

#End Region

End Class
