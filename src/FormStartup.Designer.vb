Partial Public Class FormStartup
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

	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents CheckBoxStartup As System.Windows.Forms.CheckBox
	Friend WithEvents ButtonStep2 As System.Windows.Forms.Button
	Friend WithEvents ButtonStep3 As System.Windows.Forms.Button
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents ButtonStep1 As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label

	' Each step button has its label beside it; InitText gives them their texts.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.ButtonStep1 = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.ButtonStep2 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.ButtonStep3 = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.CheckBoxStartup = New System.Windows.Forms.CheckBox
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Panel1
		'
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonStep1, Me.Label1, Me.ButtonStep2, Me.Label2, Me.ButtonStep3, Me.Label3})
		Me.Panel1.Location = New System.Drawing.Point(8, 8)
		Me.Panel1.Size = New System.Drawing.Size(464, 136)
		Me.ButtonStep1.Location = New System.Drawing.Point(8, 8)
		Me.ButtonStep1.Size = New System.Drawing.Size(160, 32)
		Me.ButtonStep1.TabIndex = 0
		Me.Label1.Location = New System.Drawing.Point(176, 8)
		Me.Label1.Size = New System.Drawing.Size(280, 32)
		Me.ButtonStep2.Location = New System.Drawing.Point(8, 50)
		Me.ButtonStep2.Size = New System.Drawing.Size(160, 32)
		Me.ButtonStep2.TabIndex = 1
		Me.Label2.Location = New System.Drawing.Point(176, 50)
		Me.Label2.Size = New System.Drawing.Size(280, 32)
		Me.ButtonStep3.Location = New System.Drawing.Point(8, 92)
		Me.ButtonStep3.Size = New System.Drawing.Size(160, 32)
		Me.ButtonStep3.TabIndex = 2
		Me.Label3.Location = New System.Drawing.Point(176, 92)
		Me.Label3.Size = New System.Drawing.Size(280, 32)
		'
		'CheckBoxStartup
		'
		Me.CheckBoxStartup.Location = New System.Drawing.Point(8, 152)
		Me.CheckBoxStartup.Size = New System.Drawing.Size(464, 24)
		Me.CheckBoxStartup.TabIndex = 3
		'
		'FormStartup
		'
		Me.ClientSize = New System.Drawing.Size(480, 184)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.CheckBoxStartup})
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "FormStartup"
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
