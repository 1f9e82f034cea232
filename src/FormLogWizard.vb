''' <summary>
''' A wizard form that reads logged data from a device through a DataLog object, lets the user
''' choose an area, start time and reference, and saves the result to a file. ShowStep is the one
''' place that changes CurrentStep and the visible tab, and the button handlers move through it in
''' the order Load, Enter, Save, with Loading as a passing state during the read. FormLogWizard_Load
''' must run first, because it creates objDataLog, which every later handler uses. The parent form
''' is called late-bound for its SoundLog settings and addGraph.
''' </summary>
Public Class FormLogWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load, Enter and Save equal the tab indices that ShowStep selects, while Loading never
    ''' selects a tab.
    ''' </summary>
    Public Enum WizardStep
        Entry = -1
        Load = 0
        Enter = 1
        Save = 2
        Loading = 3
    End Enum
    Private Const SUFFIX As String = ".sld"

    Private DataLoaded As Boolean
    Private CurrentStep As WizardStep
    Private objDataLog As DataLog
    Private objParentForm As Object

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The parent is held as Object and called late-bound, so at run time it must expose SoundLog
    ''' and addGraph.
    ''' </summary>
    Public Sub New(ByRef parentForm As Object)
        Me.New()

        Me.objParentForm = parentForm
    End Sub

#Region " Displays"

    Private Sub ShowStep(ByVal nextStep As WizardStep)

        Select Case nextStep
            Case WizardStep.Load
                'When DataLoaded is set, it is possible to move on to the next screen
                If DataLoaded = True Then
                    ButtonNext1.Enabled = True
                    ButtonLoad.Enabled = False
                Else
                    ButtonNext1.Enabled = False
                    ButtonLoad.Enabled = True
                End If
                Cursor.Current = Cursors.Default
                CurrentStep = nextStep
                TabControlWizard.SelectedIndex = nextStep
            ' Loading keeps the current tab, disables Next and shows the wait cursor, and
            ' ButtonLoad_Click checks for it to ignore repeat clicks.
            Case WizardStep.Loading
                ButtonNext1.Enabled = False
                Cursor.Current = Cursors.WaitCursor
                CurrentStep = nextStep
            Case WizardStep.Enter
                ' 1/1/1753 is the DateTimePicker minimum and is treated here as unset, so the
                ' start time is filled in only on the first visit. At 14:37 the minutes become 37
                ' - 37 Mod 5 = 35, giving today at 14:35.
                If DateTimePickerDay.Value = #1/1/1753# Then
                    DateTimePickerDay.Value = Today.AddHours(TimeOfDay.Hour).AddMinutes(TimeOfDay.Minute - TimeOfDay.Minute Mod 5)
                    DateTimePickerHour.Value = DateTimePickerDay.Value
                    objDataLog.setPeriods(DateTimePickerDay.Value)
                End If
                CurrentStep = nextStep
                TabControlWizard.SelectedIndex = nextStep
            Case WizardStep.Save
                ' The default name is filled in only when the box is empty, so a name the user
                ' typed survives Prev and Next.
                If TextFileName.Text = "" Then
                    TextFileName.Text = objParentForm.SoundLog.RegDatalogPath & "\" & TexTArea.Text & DateTimePickerHour.Value.ToString("yyyy_MM_dd_HH") & SUFFIX
                End If
                CurrentStep = nextStep
                TabControlWizard.SelectedIndex = nextStep
        End Select
    End Sub
#End Region

    Private Sub ButtonNext1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext1.Click
        ShowStep(WizardStep.Enter)
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel1.Click
        ' The device read is cancelled before the form closes.
        objDataLog.cancelRead()
        Me.Close()
    End Sub

    Private Sub ButtonCancel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel2.Click
        Me.Close()
    End Sub

    Private Sub ButtonPrev2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrev2.Click
        ShowStep(WizardStep.Load)
    End Sub

    Private Sub ButtonNext2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext2.Click
        ' These values reach objDataLog before the Save page, so SaveFile writes with them.
        objDataLog.setArea(TexTArea.Text)
        objDataLog.setPeriods(DateTimePickerHour.Value)
        objDataLog.setReference(ComboBoxReference.SelectedItem)
        ShowStep(WizardStep.Save)
    End Sub

    Private Sub ButtonCencel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCencel3.Click
        Me.Close()
    End Sub

    Private Sub ButtonPrev3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrev3.Click
        ShowStep(WizardStep.Enter)
    End Sub

    Private Sub ButtonFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFinish.Click
        ' addGraph is called only after Close, and only when the checkbox is ticked.
        objDataLog.SaveFile(TextFileName.Text)
        Me.Close()
        If CheckBoxWizard.Checked = True Then
            objParentForm.addGraph()
        End If
    End Sub

    Private Sub ButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click
        ' loadData is called directly here, so DataLoaded is set and Next is enabled only after it
        ' returns.
        If CurrentStep <> WizardStep.Loading Then
            ShowStep(WizardStep.Loading)
            objDataLog.loadData(objParentForm.SoundLog.RegComPort)
            DataLoaded = True
            ShowStep(WizardStep.Load)
        End If
    End Sub

    Private Sub FormLogWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DataLog gets the device control and the progress bar that it updates while reading.
        objDataLog = New DataLog(comDevice, ProgressBarLoaded)
        DataLoaded = False
        ShowStep(WizardStep.Load)
    End Sub

    Private Sub DateTimePickerDay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerDay.ValueChanged
        Try
            ' This keeps the hour and minute from the hour picker and takes the date from the day
            ' picker. Any exception is swallowed.
            DateTimePickerHour.Value = DateTimePickerDay.Value.Date.AddHours(DateTimePickerHour.Value.Hour).AddMinutes(DateTimePickerHour.Value.Minute)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DateTimePickerHour_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerHour.ValueChanged
        Try
            ' An off-grid minute is rounded down while EndPeriod is still later, and up otherwise,
            ' so 14:37 becomes 14:35 or 14:40. Setting Value raises this event again, and that
            ' pass only calls setPeriods.
            If DateTimePickerHour.Value.Minute Mod 5 <> 0 Then
                If objDataLog.EndPeriod > DateTimePickerHour.Value Then
                    DateTimePickerHour.Value = DateTimePickerHour.Value.AddMinutes(0 - DateTimePickerHour.Value.Minute Mod 5)
                Else
                    DateTimePickerHour.Value = DateTimePickerHour.Value.AddMinutes(5 - DateTimePickerHour.Value.Minute Mod 5)
                End If
            End If
            objDataLog.setPeriods(DateTimePickerHour.Value)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextFileName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextFileName.TextChanged
        ' Finish stays disabled while the file name is empty.
        If TextFileName.TextLength = 0 Then
            ButtonFinish.Enabled = False
        Else
            ButtonFinish.Enabled = True
        End If
    End Sub
End Class
