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

End Class
