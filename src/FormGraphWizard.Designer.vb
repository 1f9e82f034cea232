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
End Class
