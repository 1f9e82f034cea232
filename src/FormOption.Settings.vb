' Moves settings between this options dialog and FormMain.SoundLog. When the form loads,
' loadOptions copies the stored paths, port, locale, filter flags and per-day hour ranges into the
' controls. saveOptions writes them back only when OK is pressed, so Cancel discards every edit.
' The seven day check boxes run from Monday as 1 to Sunday as 7, and each has a From and To spin
' box. setControls and the ValueChanged handlers keep each pair consistent: an unchecked day's
' boxes are disabled and zeroed, and To never drops below From.
Imports System.Threading
Imports System.Globalization
Imports System.Resources

Partial Public Class FormOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the controls from the stored settings. It only ever checks day boxes and never
    ''' unchecks them, so a day with no stored range keeps whatever state the designer gave it until
    ''' setControls runs after this in Load.
    ''' </summary>
    Private Sub loadOptions()
        With FormMain.SoundLog
            TextDatalogDir.Text = .RegDatalogPath
            TextGraphDir.Text = .RegGraphPath
            ComboBoxPort.Text = CStr(.RegComPort)
            ' Each locale item is matched by searching for the stored name wrapped in parentheses.
            ' The match must start after position 0. If several items match, the last one wins; if
            ' none match, the combo text is left unchanged.
            For i As Short = 0 To ComboBoxLocale.Items.Count - 1
                If ComboBoxLocale.Items.Item(i).IndexOf("(" & .RegLocale & ")") > 0 Then
                    ComboBoxLocale.Text = CStr(ComboBoxLocale.Items.Item(i))
                End If
            Next i
            CheckBoxFullHour.Checked = .RegFullHourFilter
            CheckBoxFullDay.Checked = .RegFullDayFilter
            CheckBoxFullWeek.Checked = .RegFullWeekFilter
            ' Setting a day's Checked to True raises CheckedChanged, which runs setControls and
            ' enables that day's spin boxes before their values are assigned. Only the Hour of
            ' each stored time is read back.
            For i As Short = 0 To .RegHoursFilter.Count - 1
                Select Case .RegHoursFilter(i).DayOfWeek
                    ' DayOfWeek numbers Sunday as 0, but the controls put Sunday last as
                    ' CheckBox7, NumericUpDownFrom7 and NumericUpDownTo7; every other day maps to
                    ' its control number 1 to 6.
                    Case System.DayOfWeek.Sunday
                        CheckBox7.Checked = True
                        ' From is assigned before To, so From's ValueChanged handler has already
                        ' raised To's Minimum to the From hour when To is assigned.
                        NumericUpDownFrom7.Value = .RegHoursFilter(i).FromTime.Hour
                        NumericUpDownTo7.Value = .RegHoursFilter(i).ToTime.Hour
                    Case System.DayOfWeek.Monday
                        CheckBox1.Checked = True
                        NumericUpDownFrom1.Value = .RegHoursFilter(i).FromTime.Hour
                        NumericUpDownTo1.Value = .RegHoursFilter(i).ToTime.Hour
                    Case System.DayOfWeek.Tuesday
                        CheckBox2.Checked = True
                        NumericUpDownFrom2.Value = .RegHoursFilter(i).FromTime.Hour
                        NumericUpDownTo2.Value = .RegHoursFilter(i).ToTime.Hour
                    Case System.DayOfWeek.Wednesday
                        CheckBox3.Checked = True
                        NumericUpDownFrom3.Value = .RegHoursFilter(i).FromTime.Hour
                        NumericUpDownTo3.Value = .RegHoursFilter(i).ToTime.Hour
                    Case System.DayOfWeek.Thursday
                        CheckBox4.Checked = True
                        NumericUpDownFrom4.Value = .RegHoursFilter(i).FromTime.Hour
                        NumericUpDownTo4.Value = .RegHoursFilter(i).ToTime.Hour
                    Case System.DayOfWeek.Friday
                        CheckBox5.Checked = True
                        NumericUpDownFrom5.Value = .RegHoursFilter(i).FromTime.Hour
                        NumericUpDownTo5.Value = .RegHoursFilter(i).ToTime.Hour
                    Case System.DayOfWeek.Saturday
                        CheckBox6.Checked = True
                        NumericUpDownFrom6.Value = .RegHoursFilter(i).FromTime.Hour
                        NumericUpDownTo6.Value = .RegHoursFilter(i).ToTime.Hour
                End Select
            Next i
        End With
    End Sub


    ''' <summary>
    ''' Writes every control back to FormMain.SoundLog and rebuilds the hour filter list from
    ''' scratch. It runs only from the OK button.
    ''' </summary>
    Private Sub saveOptions()

        Dim aFilter As New System.Collections.ArrayList
        ' aDate is never assigned, so it holds the default Date at midnight. AddHours on it gives
        ' a time on that day whose Hour equals the spin box value. For example, a From box showing
        ' 9 yields 9:00, and loadOptions reads back 9.
        Dim aDate As Date

        With FormMain.SoundLog
            .RegDatalogPath = TextDatalogDir.Text
            .RegGraphPath = TextGraphDir.Text
            .RegComPort = ComboBoxPort.Text
            ' Takes the text between the first "(" and the first ")". For "English (en-US)", "("
            ' is at 8 and ")" at 14, so Substring(9, 14 - 8 - 1) gives "en-US". Text without both
            ' parentheses gives a negative length, and Substring throws.
            .RegLocale = ComboBoxLocale.Text.Substring(ComboBoxLocale.Text.IndexOf("(") + 1, ComboBoxLocale.Text.IndexOf(")") - ComboBoxLocale.Text.IndexOf("(") - 1)
            .RegFullHourFilter = CheckBoxFullHour.Checked
            .RegFullDayFilter = CheckBoxFullDay.Checked
            .RegFullWeekFilter = CheckBoxFullWeek.Checked
        End With

        ' Only checked days produce a Filter, so unchecked days are simply absent from the list.
        ' Entries are added Sunday first, then Monday through Saturday.
        If CheckBox7.Checked Then _
            aFilter.Add(New Filter(aDate.AddHours(Convert.ToDouble(NumericUpDownFrom7.Text)), aDate.AddHours(Convert.ToDouble(NumericUpDownTo7.Text)), System.DayOfWeek.Sunday))
        If CheckBox1.Checked Then _
            aFilter.Add(New Filter(aDate.AddHours(Convert.ToDouble(NumericUpDownFrom1.Text)), aDate.AddHours(Convert.ToDouble(NumericUpDownTo1.Text)), System.DayOfWeek.Monday))
        If CheckBox2.Checked Then _
            aFilter.Add(New Filter(aDate.AddHours(Convert.ToDouble(NumericUpDownFrom2.Text)), aDate.AddHours(Convert.ToDouble(NumericUpDownTo2.Text)), System.DayOfWeek.Tuesday))
        If CheckBox3.Checked Then _
            aFilter.Add(New Filter(aDate.AddHours(Convert.ToDouble(NumericUpDownFrom3.Text)), aDate.AddHours(Convert.ToDouble(NumericUpDownTo3.Text)), System.DayOfWeek.Wednesday))
        If CheckBox4.Checked Then _
            aFilter.Add(New Filter(aDate.AddHours(Convert.ToDouble(NumericUpDownFrom4.Text)), aDate.AddHours(Convert.ToDouble(NumericUpDownTo4.Text)), System.DayOfWeek.Thursday))
        If CheckBox5.Checked Then _
            aFilter.Add(New Filter(aDate.AddHours(Convert.ToDouble(NumericUpDownFrom5.Text)), aDate.AddHours(Convert.ToDouble(NumericUpDownTo5.Text)), System.DayOfWeek.Friday))
        If CheckBox6.Checked Then _
            aFilter.Add(New Filter(aDate.AddHours(Convert.ToDouble(NumericUpDownFrom6.Text)), aDate.AddHours(Convert.ToDouble(NumericUpDownTo6.Text)), System.DayOfWeek.Saturday))

        ' The new list replaces the stored filter as a whole; no earlier entry survives.
        FormMain.SoundLog.RegHoursFilter = aFilter
    End Sub

    ''' <summary>
    ''' Enables each day's From and To boxes only while its check box is checked. Unchecking a day
    ''' resets both boxes to 0, so a later check starts from 0 to 0.
    ''' </summary>
    Public Sub setControls()
        With NumericUpDownFrom1
            .Enabled = CheckBox1.Checked
        End With
        With NumericUpDownTo1
            .Enabled = CheckBox1.Checked
        End With
        If CheckBox1.Checked = False Then
            ' From is zeroed before To. Its ValueChanged handler first lowers To's Minimum to 0;
            ' setting To to 0 while Minimum was still above 0 would be out of range.
            NumericUpDownFrom1.Value = 0
            NumericUpDownTo1.Value = 0
        End If
        With NumericUpDownFrom2
            .Enabled = CheckBox2.Checked
        End With
        With NumericUpDownTo2
            .Enabled = CheckBox2.Checked
        End With
        If CheckBox2.Checked = False Then
            NumericUpDownFrom2.Value = 0
            NumericUpDownTo2.Value = 0
        End If
        With NumericUpDownFrom3
            .Enabled = CheckBox3.Checked
        End With
        With NumericUpDownTo3
            .Enabled = CheckBox3.Checked
        End With
        If CheckBox3.Checked = False Then
            NumericUpDownFrom3.Value = 0
            NumericUpDownTo3.Value = 0
        End If
        With NumericUpDownFrom4
            .Enabled = CheckBox4.Checked
        End With
        With NumericUpDownTo4
            .Enabled = CheckBox4.Checked
        End With
        If CheckBox4.Checked = False Then
            NumericUpDownFrom4.Value = 0
            NumericUpDownTo4.Value = 0
        End If
        With NumericUpDownFrom5
            .Enabled = CheckBox5.Checked
        End With
        With NumericUpDownTo5
            .Enabled = CheckBox5.Checked
        End With
        If CheckBox5.Checked = False Then
            NumericUpDownFrom5.Value = 0
            NumericUpDownTo5.Value = 0
        End If
        With NumericUpDownFrom6
            .Enabled = CheckBox6.Checked
        End With
        With NumericUpDownTo6
            .Enabled = CheckBox6.Checked
        End With
        If CheckBox6.Checked = False Then
            NumericUpDownFrom6.Value = 0
            NumericUpDownTo6.Value = 0
        End If
        With NumericUpDownFrom7
            .Enabled = CheckBox7.Checked
        End With
        With NumericUpDownTo7
            .Enabled = CheckBox7.Checked
        End With
        If CheckBox7.Checked = False Then
            NumericUpDownFrom7.Value = 0
            NumericUpDownTo7.Value = 0
        End If
    End Sub

    Private Sub FormOption_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A tab page's Visible does not hide its tab, so the page that is not wanted is removed. If
        ' both flags are set, neither page is left.
        If boOnlyDir Then
            TabControlOptions.TabPages.Remove(TabPageFilter)
            TabPageFilter.Enabled = False
            ' With the filter page gone, index 0 is the directory page, which is selected
            ' explicitly.
            TabControlOptions.SelectedTab = TabControlOptions.TabPages(0)
        End If
        If boOnlyFilter Then
            ' The filter page is selected while the directory page still exists, and the directory
            ' page is removed afterward.
            TabControlOptions.SelectedTab = TabPageFilter
            TabControlOptions.TabPages.Remove(TabPageDir)
            TabPageDir.Enabled = False
        End If
        ' Loading comes before setControls so that the enable and zero pass sees the final check
        ' states, including days that loadOptions left unchecked.
        loadOptions()
        Me.setControls()
    End Sub

    Public Sub InitText()

        ' Sets the UI culture for the whole calling thread, not just this form. A stored locale
        ' that is not a valid culture name makes the CultureInfo constructor throw.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(FormMain.SoundLog.RegLocale)
        ' The ResourceManager looks up each string for the current UI culture and falls back to
        ' the neutral resources when a culture has no entry.
        Dim resources As New ResourceManager(GetType(FormOption))
        ButtonCancel.Text = resources.GetString("ButtonCancel.Text")
        ButtonOk.Text = resources.GetString("ButtonOk.Text")
        TabControlOptions.Text = resources.GetString("TabControlOptions.Text")
        TabPageDir.Text = resources.GetString("TabPageDir.Text")
        GroupBox5.Text = resources.GetString("GroupBox5.Text")
        ComboBoxLocale.Text = resources.GetString("ComboBoxLocale.Text")
        Label6.Text = resources.GetString("Label6.Text")
        GroupBox4.Text = resources.GetString("GroupBox4.Text")
        ComboBoxPort.Text = resources.GetString("ComboBoxPort.Text")
        Label3.Text = resources.GetString("Label3.Text")
        GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Label2.Text = resources.GetString("Label2.Text")
        ' This also overwrites the datalog and graph path boxes and the port and locale combos
        ' with resource text. InitText must therefore run before Load calls loadOptions, or it
        ' would replace the loaded values.
        TextDatalogDir.Text = resources.GetString("TextDatalogDir.Text")
        ButtonDir1.Text = resources.GetString("ButtonDir1.Text")
        ButtonDir2.Text = resources.GetString("ButtonDir2.Text")
        Label1.Text = resources.GetString("Label1.Text")
        TextGraphDir.Text = resources.GetString("TextGraphDir.Text")
        TabPageFilter.Text = resources.GetString("TabPageFilter.Text")
        GroupBox2.Text = resources.GetString("GroupBox2.Text")
        CheckBoxFullWeek.Text = resources.GetString("CheckBoxFullWeek.Text")
        CheckBoxFullDay.Text = resources.GetString("CheckBoxFullDay.Text")
        CheckBoxFullHour.Text = resources.GetString("CheckBoxFullHour.Text")
        GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Label4.Text = resources.GetString("Label4.Text")
        CheckBox7.Text = resources.GetString("CheckBox7.Text")
        CheckBox6.Text = resources.GetString("CheckBox6.Text")
        CheckBox5.Text = resources.GetString("CheckBox5.Text")
        CheckBox4.Text = resources.GetString("CheckBox4.Text")
        CheckBox3.Text = resources.GetString("CheckBox3.Text")
        CheckBox2.Text = resources.GetString("CheckBox2.Text")
        CheckBox1.Text = resources.GetString("CheckBox1.Text")
        Me.Text = resources.GetString("$this.Text")

    End Sub

    ''' <summary>
    ''' Saving happens before Close; closing any other way leaves the stored settings untouched.
    ''' </summary>
    Private Sub ButtonOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        saveOptions()
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Raising To's Minimum to the From value keeps To at or above From. NumericUpDown lifts a
    ''' Value that falls below a new Minimum, so From 10 with To 8 moves To to 10.
    ''' </summary>
    Private Sub NumericUpDownFrom1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom1.ValueChanged
        NumericUpDownTo1.Minimum = NumericUpDownFrom1.Value
    End Sub

    Private Sub NumericUpDownFrom2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom2.ValueChanged
        NumericUpDownTo2.Minimum = NumericUpDownFrom2.Value
    End Sub

    Private Sub NumericUpDownFrom3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom3.ValueChanged
        NumericUpDownTo3.Minimum = NumericUpDownFrom3.Value
    End Sub

    Private Sub NumericUpDownFrom4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom4.ValueChanged
        NumericUpDownTo4.Minimum = NumericUpDownFrom4.Value
    End Sub

    Private Sub NumericUpDownFrom5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom5.ValueChanged
        NumericUpDownTo5.Minimum = NumericUpDownFrom5.Value
    End Sub

    Private Sub NumericUpDownFrom6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom6.ValueChanged
        NumericUpDownTo6.Minimum = NumericUpDownFrom6.Value
    End Sub

    Private Sub NumericUpDownFrom7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFrom7.ValueChanged
        NumericUpDownTo7.Minimum = NumericUpDownFrom7.Value
    End Sub

    ''' <summary>
    ''' Every day box calls the full setControls, which refreshes all seven days, not just the one
    ''' whose check changed.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        setControls()
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        setControls()
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        setControls()
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        setControls()
    End Sub
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        setControls()
    End Sub
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        setControls()
    End Sub
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        setControls()
    End Sub

    ''' <summary>
    ''' The dialog opens at the current text box path, and the text box changes only if the dialog
    ''' returns OK.
    ''' </summary>
    Private Sub ButtonDir1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDir1.Click

        Dim aDlg As New BrowseForFoldersDialog

        aDlg.Path = TextDatalogDir.Text
        If aDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextDatalogDir.Text = aDlg.Path
        End If
    End Sub

    Private Sub ButtonDir2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDir2.Click
        Dim aDlg As New BrowseForFoldersDialog

        aDlg.Path = TextGraphDir.Text
        If aDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextGraphDir.Text = aDlg.Path
        End If
    End Sub

End Class
