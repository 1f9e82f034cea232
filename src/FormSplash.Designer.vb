Partial Public Class FormSplash
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox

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

    ' The logo and pictures stay blank: their art is missing.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormSplash))
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.Location = New System.Drawing.Point(16, 16)
        Me.PictureBoxLogo.Size = New System.Drawing.Size(368, 120)
        '
        'PictureBox1 to PictureBox4
        '
        Me.PictureBox1.Location = New System.Drawing.Point(16, 152)
        Me.PictureBox1.Size = New System.Drawing.Size(80, 60)
        Me.PictureBox2.Location = New System.Drawing.Point(112, 152)
        Me.PictureBox2.Size = New System.Drawing.Size(80, 60)
        Me.PictureBox3.Location = New System.Drawing.Point(208, 152)
        Me.PictureBox3.Size = New System.Drawing.Size(80, 60)
        Me.PictureBox4.Location = New System.Drawing.Point(304, 152)
        Me.PictureBox4.Size = New System.Drawing.Size(80, 60)
        '
        'LabelVersion
        '
        Me.LabelVersion.Location = New System.Drawing.Point(16, 224)
        Me.LabelVersion.Size = New System.Drawing.Size(368, 20)
        Me.LabelVersion.Text = resources.GetString("LabelVersion.Text")
        '
        'FormSplash
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 256)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBoxLogo, Me.PictureBox1, Me.PictureBox2, Me.PictureBox3, Me.PictureBox4, Me.LabelVersion})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ControlBox = False
        Me.Name = "FormSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
