' Lets the user edit a GraphFilter: three whole-period flags plus one hour range for each weekday,
' where rows 1 to 7 stand for Monday to Sunday. Load copies the filter into the controls. OK
' clears the filter's list and rebuilds it from the checked rows. Cancel closes without writing.
' While the form is open, the checkboxes enable or zero their rows through setControls, and each
' From box raises the floor of its To box.
Imports System.Threading

Partial Public Class FormFilter
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    Public Sub New()
        MyBase.New()
        ' InitializeComponent loads localized resources, so the UI culture from the main form's
        ' setting must be set before it runs. The setting stays in effect for the whole thread,
        ' not only this form.
        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(FormMain.SoundLog.RegLocale)

        'Aufruf für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The filter being edited, changed in place by ButtonOk_Click. Only the overload below sets
    ''' it, and Load reads it at once, so the form must be built with that overload.
    ''' </summary>
    Private objFilter As GraphFilter
    Public Sub New(ByRef filter As GraphFilter)
        Me.New()

        objFilter = filter

    End Sub

#End Region

    ''' <summary>
    ''' Refreshes all seven rows, not only the row whose checkbox changed. A disabled row is forced
    ''' to 0/0, so its stale hours never reach the filter.
    ''' </summary>
    Public Sub setControls()
        NumericUpDownFrom1.Enabled = CheckBox1.Checked
        NumericUpDownTo1.Enabled = CheckBox1.Checked
        If CheckBox1.Checked = False Then
            ' From is zeroed before To on purpose: zeroing From first lowers To's Minimum to 0
            ' through its ValueChanged handler. Setting To to 0 while its Minimum is still above 0
            ' would throw.
            NumericUpDownFrom1.Value = 0
            NumericUpDownTo1.Value = 0
        End If
        NumericUpDownFrom2.Enabled = CheckBox2.Checked
        NumericUpDownTo2.Enabled = CheckBox2.Checked
        If CheckBox2.Checked = False Then
            NumericUpDownFrom2.Value = 0
            NumericUpDownTo2.Value = 0
        End If
        NumericUpDownFrom3.Enabled = CheckBox3.Checked
        NumericUpDownTo3.Enabled = CheckBox3.Checked
        If CheckBox3.Checked = False Then
            NumericUpDownFrom3.Value = 0
            NumericUpDownTo3.Value = 0
        End If
        NumericUpDownFrom4.Enabled = CheckBox4.Checked
        NumericUpDownTo4.Enabled = CheckBox4.Checked
        If CheckBox4.Checked = False Then
            NumericUpDownFrom4.Value = 0
            NumericUpDownTo4.Value = 0
        End If
        NumericUpDownFrom5.Enabled = CheckBox5.Checked
        NumericUpDownTo5.Enabled = CheckBox5.Checked
        If CheckBox5.Checked = False Then
            NumericUpDownFrom5.Value = 0
            NumericUpDownTo5.Value = 0
        End If
        NumericUpDownFrom6.Enabled = CheckBox6.Checked
        NumericUpDownTo6.Enabled = CheckBox6.Checked
        If CheckBox6.Checked = False Then
            NumericUpDownFrom6.Value = 0
            NumericUpDownTo6.Value = 0
        End If
        NumericUpDownFrom7.Enabled = CheckBox7.Checked
        NumericUpDownTo7.Enabled = CheckBox7.Checked
        If CheckBox7.Checked = False Then
            NumericUpDownFrom7.Value = 0
            NumericUpDownTo7.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Shows the filter's current settings. Every row is reset first, so a day with no entry stays
    ''' unchecked at 0/0.
    ''' </summary>
    Private Sub FormFilter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBoxFullHour.Checked = objFilter.FullHourSet
        CheckBoxFullDay.Checked = objFilter.FullDaySet
        CheckBoxFullWeek.Checked = objFilter.FullWeekSet

        ' Same From-before-To order as in setControls, so To's Minimum has dropped before To is
        ' zeroed.
        CheckBox1.Checked = False
        NumericUpDownFrom1.Value = 0
        NumericUpDownTo1.Value = 0
        CheckBox2.Checked = False
        NumericUpDownFrom2.Value = 0
        NumericUpDownTo2.Value = 0
        CheckBox3.Checked = False
        NumericUpDownFrom3.Value = 0
        NumericUpDownTo3.Value = 0
        CheckBox4.Checked = False
        NumericUpDownFrom4.Value = 0
        NumericUpDownTo4.Value = 0
        CheckBox5.Checked = False
        NumericUpDownFrom5.Value = 0
        NumericUpDownTo5.Value = 0
        CheckBox6.Checked = False
        NumericUpDownFrom6.Value = 0
        NumericUpDownTo6.Value = 0
        CheckBox7.Checked = False
        NumericUpDownFrom7.Value = 0
        NumericUpDownTo7.Value = 0

        Dim filterDay As Object
        ' Only the hour part of each time is shown, so minutes are dropped. If the list holds two
        ' entries for the same day, the later one wins.
        For i As Integer = 0 To (objFilter.Filter.Count - 1)
            filterDay = objFilter.Filter(i).DayOfWeek
            ' filterDay is typed Object, so this comparison is late-bound against the DayOfWeek
            ' value read from the entry.
            If filterDay = DayOfWeek.Monday Then
                NumericUpDownFrom1.Text = objFilter.Filter(i).FromTime.Hour
                NumericUpDownTo1.Text = objFilter.Filter(i).ToTime.Hour
                ' The checkbox is set after the hours, so the CheckedChanged call to setControls
                ' finds the row checked and keeps the values rather than zeroing them.
                CheckBox1.Checked = True
            ElseIf filterDay = DayOfWeek.Tuesday Then
                NumericUpDownFrom2.Text = objFilter.Filter(i).FromTime.Hour
                NumericUpDownTo2.Text = objFilter.Filter(i).ToTime.Hour
                CheckBox2.Checked = True
            ElseIf filterDay = DayOfWeek.Wednesday Then
                NumericUpDownFrom3.Text = objFilter.Filter(i).FromTime.Hour
                NumericUpDownTo3.Text = objFilter.Filter(i).ToTime.Hour
                CheckBox3.Checked = True
            ElseIf filterDay = DayOfWeek.Thursday Then
                NumericUpDownFrom4.Text = objFilter.Filter(i).FromTime.Hour
                NumericUpDownTo4.Text = objFilter.Filter(i).ToTime.Hour
                CheckBox4.Checked = True
            ElseIf filterDay = DayOfWeek.Friday Then
                NumericUpDownFrom5.Text = objFilter.Filter(i).FromTime.Hour
                NumericUpDownTo5.Text = objFilter.Filter(i).ToTime.Hour
                CheckBox5.Checked = True
            ElseIf filterDay = DayOfWeek.Saturday Then
                NumericUpDownFrom6.Text = objFilter.Filter(i).FromTime.Hour
                NumericUpDownTo6.Text = objFilter.Filter(i).ToTime.Hour
                CheckBox6.Checked = True
            ElseIf filterDay = DayOfWeek.Sunday Then
                NumericUpDownFrom7.Text = objFilter.Filter(i).FromTime.Hour
                NumericUpDownTo7.Text = objFilter.Filter(i).ToTime.Hour
                CheckBox7.Checked = True
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes the dialog back into objFilter and closes. The list is rebuilt rather than edited, so
    ''' unchecked days simply lose their entries.
    ''' </summary>
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        objFilter.FullHourSet = CheckBoxFullHour.Checked
        objFilter.FullDaySet = CheckBoxFullDay.Checked
        objFilter.FullWeekSet = CheckBoxFullWeek.Checked
        objFilter.Filter.Clear()
        ' A default DateTime is midnight of DateTime's smallest day. Adding the chosen hours puts
        ' only a time of day on it: for example, From 8 and To 17 give 08:00 and 17:00 on that
        ' same day.
        Dim basedate As New DateTime
        ' Sunday is added first and then Monday to Saturday, so the list follows DayOfWeek's
        ' numeric order rather than the row order.
        If CheckBox7.Checked Then
            objFilter.Filter.Add(New Filter(basedate.AddHours(Convert.ToDouble(NumericUpDownFrom7.Text)), basedate.AddHours(Convert.ToDouble(NumericUpDownTo7.Text)), DayOfWeek.Sunday))
        End If
        If CheckBox1.Checked Then
            objFilter.Filter.Add(New Filter(basedate.AddHours(Convert.ToDouble(NumericUpDownFrom1.Text)), basedate.AddHours(Convert.ToDouble(NumericUpDownTo1.Text)), DayOfWeek.Monday))
        End If
        If CheckBox2.Checked Then
            objFilter.Filter.Add(New Filter(basedate.AddHours(Convert.ToDouble(NumericUpDownFrom2.Text)), basedate.AddHours(Convert.ToDouble(NumericUpDownTo2.Text)), DayOfWeek.Tuesday))
        End If
        If CheckBox3.Checked Then
            objFilter.Filter.Add(New Filter(basedate.AddHours(Convert.ToDouble(NumericUpDownFrom3.Text)), basedate.AddHours(Convert.ToDouble(NumericUpDownTo3.Text)), DayOfWeek.Wednesday))
        End If
        If CheckBox4.Checked Then
            objFilter.Filter.Add(New Filter(basedate.AddHours(Convert.ToDouble(NumericUpDownFrom4.Text)), basedate.AddHours(Convert.ToDouble(NumericUpDownTo4.Text)), DayOfWeek.Thursday))
        End If
        If CheckBox5.Checked Then
            objFilter.Filter.Add(New Filter(basedate.AddHours(Convert.ToDouble(NumericUpDownFrom5.Text)), basedate.AddHours(Convert.ToDouble(NumericUpDownTo5.Text)), DayOfWeek.Friday))
        End If
        If CheckBox6.Checked Then
            objFilter.Filter.Add(New Filter(basedate.AddHours(Convert.ToDouble(NumericUpDownFrom6.Text)), basedate.AddHours(Convert.ToDouble(NumericUpDownTo6.Text)), DayOfWeek.Saturday))
        End If

        ' Closing without a DialogResult, so the caller cannot tell OK from Cancel by the result.
        ' The change shows only in the filter itself.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Leaves objFilter untouched, because Load only reads from it.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps To at or above From. Raising Minimum past the current value pulls the value up with
    ''' it: for example, with To at 7, moving From to 9 sets To to 9.
    ''' </summary>
    Private Sub NumericUpDownFrom1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom1.ValueChanged
        NumericUpDownTo1.Minimum = NumericUpDownFrom1.Value
    End Sub

    Private Sub NumericUpDownFrom2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom2.ValueChanged
        NumericUpDownTo2.Minimum = NumericUpDownFrom2.Value
    End Sub

    Private Sub NumericUpDownFrom3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom3.ValueChanged
        NumericUpDownTo3.Minimum = NumericUpDownFrom3.Value
    End Sub

    Private Sub NumericUpDownFrom4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom4.ValueChanged
        NumericUpDownTo4.Minimum = NumericUpDownFrom4.Value
    End Sub

    Private Sub NumericUpDownFrom5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom5.ValueChanged
        NumericUpDownTo5.Minimum = NumericUpDownFrom5.Value
    End Sub

    Private Sub NumericUpDownFrom6_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom6.ValueChanged
        NumericUpDownTo6.Minimum = NumericUpDownFrom6.Value
    End Sub

    Private Sub NumericUpDownFrom7_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom7.ValueChanged
        NumericUpDownTo7.Minimum = NumericUpDownFrom7.Value
    End Sub

    ''' <summary>
    ''' All seven CheckedChanged handlers run the same full refresh. Setting Checked in code, as
    ''' Load does, fires them too.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        setControls()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        setControls()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        setControls()
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        setControls()
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        setControls()
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        setControls()
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        setControls()
    End Sub
End Class
