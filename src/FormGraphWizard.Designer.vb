<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGraphWizard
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
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBoxStep1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxStep2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxStep3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControlWizard As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCencel3 As System.Windows.Forms.Button
    Friend WithEvents ButtonPrev3 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents CheckedListSelectedFiles As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonNext2 As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel2 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonNext1 As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel1 As System.Windows.Forms.Button
    Friend WithEvents ButtonNext3 As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel4 As System.Windows.Forms.Button
    Friend WithEvents ButtonFinish As System.Windows.Forms.Button
    Friend WithEvents ButtonPrev4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGraphName As System.Windows.Forms.Label
    Friend WithEvents TextDir As System.Windows.Forms.TextBox
    Friend WithEvents CheckedListSelectedSeries As System.Windows.Forms.CheckedListBox
    Friend WithEvents TextBoxGraphName As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxCompareHours As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCompareDays As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCompareWeeks As System.Windows.Forms.CheckBox
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents ButtonFilter As System.Windows.Forms.Button
    Friend WithEvents LabelCatalogPath As System.Windows.Forms.Label
    Friend WithEvents ButtonDirOld As System.Windows.Forms.Button
    Friend WithEvents ButtonDir As System.Windows.Forms.Button

    ' The tab index of each page is its WizardStep: Files is page 2 and Setup page 3.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGraphWizard))
        Me.TabControlWizard = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextDir = New System.Windows.Forms.TextBox
        Me.ButtonNext1 = New System.Windows.Forms.Button
        Me.ButtonCancel1 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ButtonCencel3 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.LabelCatalogPath = New System.Windows.Forms.Label
        Me.ButtonDir = New System.Windows.Forms.Button
        Me.CheckedListSelectedFiles = New System.Windows.Forms.CheckedListBox
        Me.ButtonNext2 = New System.Windows.Forms.Button
        Me.ButtonCancel2 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.LabelGraphName = New System.Windows.Forms.Label
        Me.TextBoxGraphName = New System.Windows.Forms.TextBox
        Me.CheckedListSelectedSeries = New System.Windows.Forms.CheckedListBox
        Me.CheckBoxCompareHours = New System.Windows.Forms.CheckBox
        Me.CheckBoxCompareDays = New System.Windows.Forms.CheckBox
        Me.CheckBoxCompareWeeks = New System.Windows.Forms.CheckBox
        Me.ButtonFilter = New System.Windows.Forms.Button
        Me.ButtonPrev4 = New System.Windows.Forms.Button
        Me.ButtonFinish = New System.Windows.Forms.Button
        Me.ButtonCancel4 = New System.Windows.Forms.Button
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.TabControlWizard.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlWizard
        '
        Me.TabControlWizard.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4})
        Me.TabControlWizard.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextDir, Me.ButtonNext1, Me.ButtonCancel1})
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.TextDir.Location = New System.Drawing.Point(8, 16)
        Me.TextDir.Size = New System.Drawing.Size(440, 20)
        Me.ButtonNext1.Location = New System.Drawing.Point(280, 296)
        Me.ButtonNext1.Size = New System.Drawing.Size(80, 24)
        Me.ButtonNext1.Text = resources.GetString("ButtonNext1.Text")
        Me.ButtonCancel1.Location = New System.Drawing.Point(368, 296)
        Me.ButtonCancel1.Size = New System.Drawing.Size(80, 24)
        Me.ButtonCancel1.Text = resources.GetString("ButtonCancel1.Text")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonCencel3)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.ButtonCencel3.Location = New System.Drawing.Point(368, 296)
        Me.ButtonCencel3.Size = New System.Drawing.Size(80, 24)
        Me.ButtonCencel3.Text = resources.GetString("ButtonCencel3.Text")
        '
        'TabPage3: the datalog files of the folder
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelCatalogPath, Me.ButtonDir, Me.CheckedListSelectedFiles, Me.ButtonNext2, Me.ButtonCancel2})
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.LabelCatalogPath.Location = New System.Drawing.Point(8, 12)
        Me.LabelCatalogPath.Size = New System.Drawing.Size(352, 20)
        Me.ButtonDir.Location = New System.Drawing.Point(368, 8)
        Me.ButtonDir.Size = New System.Drawing.Size(80, 24)
        Me.ButtonDir.TabIndex = 1
        Me.ButtonDir.Text = resources.GetString("ButtonDir.Text")
        Me.CheckedListSelectedFiles.Location = New System.Drawing.Point(8, 40)
        Me.CheckedListSelectedFiles.Size = New System.Drawing.Size(440, 244)
        Me.CheckedListSelectedFiles.TabIndex = 0
        Me.ButtonNext2.Location = New System.Drawing.Point(280, 296)
        Me.ButtonNext2.Size = New System.Drawing.Size(80, 24)
        Me.ButtonNext2.TabIndex = 2
        Me.ButtonNext2.Text = resources.GetString("ButtonNext2.Text")
        Me.ButtonCancel2.Location = New System.Drawing.Point(368, 296)
        Me.ButtonCancel2.Size = New System.Drawing.Size(80, 24)
        Me.ButtonCancel2.TabIndex = 3
        Me.ButtonCancel2.Text = resources.GetString("ButtonCancel2.Text")
        '
        'TabPage4: the series, name, comparisons and filter of the graph
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelGraphName, Me.TextBoxGraphName, Me.CheckedListSelectedSeries, Me.CheckBoxCompareHours, Me.CheckBoxCompareDays, Me.CheckBoxCompareWeeks, Me.ButtonFilter, Me.ButtonPrev4, Me.ButtonFinish, Me.ButtonCancel4})
        Me.TabPage4.Text = resources.GetString("TabPage4.Text")
        Me.LabelGraphName.Location = New System.Drawing.Point(8, 12)
        Me.LabelGraphName.Size = New System.Drawing.Size(96, 20)
        Me.LabelGraphName.Text = resources.GetString("LabelGraphName.Text")
        Me.TextBoxGraphName.Location = New System.Drawing.Point(112, 8)
        Me.TextBoxGraphName.Size = New System.Drawing.Size(336, 20)
        Me.TextBoxGraphName.TabIndex = 0
        Me.CheckedListSelectedSeries.Location = New System.Drawing.Point(8, 40)
        Me.CheckedListSelectedSeries.Size = New System.Drawing.Size(440, 164)
        Me.CheckedListSelectedSeries.TabIndex = 1
        Me.CheckBoxCompareHours.Location = New System.Drawing.Point(8, 212)
        Me.CheckBoxCompareHours.Size = New System.Drawing.Size(300, 24)
        Me.CheckBoxCompareHours.TabIndex = 2
        Me.CheckBoxCompareHours.Text = resources.GetString("CheckBoxCompareHours.Text")
        Me.CheckBoxCompareDays.Location = New System.Drawing.Point(8, 236)
        Me.CheckBoxCompareDays.Size = New System.Drawing.Size(300, 24)
        Me.CheckBoxCompareDays.TabIndex = 3
        Me.CheckBoxCompareDays.Text = resources.GetString("CheckBoxCompareDays.Text")
        Me.CheckBoxCompareWeeks.Location = New System.Drawing.Point(8, 260)
        Me.CheckBoxCompareWeeks.Size = New System.Drawing.Size(300, 24)
        Me.CheckBoxCompareWeeks.TabIndex = 4
        Me.CheckBoxCompareWeeks.Text = resources.GetString("CheckBoxCompareWeeks.Text")
        Me.ButtonFilter.Location = New System.Drawing.Point(368, 212)
        Me.ButtonFilter.Size = New System.Drawing.Size(80, 24)
        Me.ButtonFilter.TabIndex = 5
        Me.ButtonFilter.Text = resources.GetString("ButtonFilter.Text")
        Me.ButtonPrev4.Location = New System.Drawing.Point(192, 296)
        Me.ButtonPrev4.Size = New System.Drawing.Size(80, 24)
        Me.ButtonPrev4.TabIndex = 6
        Me.ButtonPrev4.Text = resources.GetString("ButtonPrev4.Text")
        Me.ButtonFinish.Location = New System.Drawing.Point(280, 296)
        Me.ButtonFinish.Size = New System.Drawing.Size(80, 24)
        Me.ButtonFinish.TabIndex = 7
        Me.ButtonFinish.Text = resources.GetString("ButtonFinish.Text")
        Me.ButtonCancel4.Location = New System.Drawing.Point(368, 296)
        Me.ButtonCancel4.Size = New System.Drawing.Size(80, 24)
        Me.ButtonCancel4.TabIndex = 8
        Me.ButtonCancel4.Text = resources.GetString("ButtonCancel4.Text")
        '
        'FormGraphWizard
        '
        Me.ClientSize = New System.Drawing.Size(464, 360)
        Me.Controls.Add(Me.TabControlWizard)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormGraphWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = resources.GetString("$this.Text")
        Me.TabControlWizard.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
