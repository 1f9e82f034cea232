' Builds the startup help window, whose three buttons hand each step to the parent form passed to
' the constructor, and whose check box is kept in step with the show-startup-help registry
' setting. Calls on the parent are late bound, since it is held only as Object. InitText sets all
' visible text from resources in the saved locale.
Imports System.Threading
Imports System.Globalization

Partial Public Class FormStartup

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

		'Init text
		InitText()
	End Sub
	Public Sub New(ByRef parentForm As Object)
		Me.New()
		Me.objParentForm = parentForm
	End Sub

	Private objParentForm As Object
	Private bLoaded As Boolean

	Public Sub InitText()
		Dim rm As Resources.ResourceManager

		' The thread's UI culture must be set before the ResourceManager lookups so that each
		' GetString returns the text for the saved locale.
		Thread.CurrentThread.CurrentUICulture = New CultureInfo(FormMain.SoundLog.RegLocale)
		rm = New Resources.ResourceManager(GetType(FormStartup))

		Me.CheckBoxStartup.Text = rm.GetString("CheckBoxStartup.Text")
		Me.ButtonStep2.Text = rm.GetString("ButtonStep2.Text")
		Me.ButtonStep3.Text = rm.GetString("ButtonStep3.Text")
		Me.Label2.Text = rm.GetString("Label2.Text")
		Me.Label3.Text = rm.GetString("Label3.Text")
		Me.Panel1.Text = rm.GetString("Panel1.Text")
		Me.Label1.Text = rm.GetString("Label1.Text")
		Me.ButtonStep1.Text = rm.GetString("ButtonStep1.Text")

		Me.Text = rm.GetString("$this.Text")
	End Sub

	Private Sub ButtonStep1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStep1.Click
		objParentForm.loadData()
	End Sub

	Private Sub ButtonStep2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStep2.Click
		objParentForm.addGraph()
	End Sub

	Private Sub ButtonStep3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStep3.Click
		objParentForm.showOptionDialog(False, False)
		' Refreshes the parent's texts after the options dialog closes, since that dialog may have
		' changed the locale.
		objParentForm.InitText()
	End Sub

	Private Sub CheckBoxStartup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxStartup.CheckedChanged
		' Keeps the handler from writing to the registry before Load. The flag is set before
		' Checked is assigned, so loading writes the value it just read back to the registry.
		If bLoaded Then
			objParentForm.SoundLog.RegShowStartupHelp = Me.CheckBoxStartup.Checked
		End If
	End Sub

	Private Sub FormStartup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		bLoaded = True
		Me.CheckBoxStartup.Checked = objParentForm.SoundLog.RegShowStartupHelp
	End Sub

End Class
