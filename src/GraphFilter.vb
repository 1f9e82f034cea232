' Keeps an ordered list of day-and-hour filters and three whole-hour/day/week flags for a graph.
' LoadFilters turns a flat string array of (day, from hour, to hour) triples into Filter objects.
' toString writes the header, the flags and the filters to text. getOffsetDays reads the list in
' order and counts how many whole-day filters run from Monday in an unbroken day chain.
Imports System.Drawing
Imports System.Text
Imports System.Data.SqlClient
Imports Dundas.Charting.WinControl

Public Class GraphFilter
    ''' <summary>
    ''' Items are late-bound: toString calls GetString on them, and getOffsetDays reads DayOfWeek,
    ''' FromTime and ToTime from them.
    ''' </summary>
    Private colFilter As New ArrayList
#Region "Get/Set"

#Region "Properties"

    ''' <summary>
    ''' These flags are only read back in toString, one per line in the order hour, day, week.
    ''' </summary>
    Private bFullHourSet, bFullDaySet, bFullWeekSet As Boolean

    Public Property FullHourSet() As Boolean
        Get
            Return bFullHourSet
        End Get
        Set(ByVal value As Boolean)
            bFullHourSet = value
        End Set
    End Property

    Public Property FullDaySet() As Boolean
        Get
            Return bFullDaySet
        End Get
        Set(ByVal value As Boolean)
            bFullDaySet = value
        End Set
    End Property

    Public Property FullWeekSet() As Boolean
        Get
            Return bFullWeekSet
        End Get
        Set(ByVal value As Boolean)
            bFullWeekSet = value
        End Set
    End Property


#End Region

#Region "Functions"

    ''' <summary>
    ''' The getter returns the live list itself, so changes a caller makes to it show up in toString
    ''' and getOffsetDays.
    ''' </summary>
    Public Property Filter() As ArrayList
        Get
            Return colFilter
        End Get
        Set(ByVal value As ArrayList)
            colFilter = value
        End Set
    End Property

#End Region
#End Region

    ''' <summary>
    ''' Boolean.ToString writes "True" or "False". Filters are joined by ";" after the flags.
    ''' </summary>
    Public Function toString() As String

        Dim strBuild As New System.Text.StringBuilder
        strBuild.Append(SoundLog.HEADER_GRAPH_FILTER)
        strBuild.Append(vbCrLf)
        strBuild.Append(bFullHourSet.ToString())
        strBuild.Append(vbCrLf)
        strBuild.Append(bFullDaySet.ToString())
        strBuild.Append(vbCrLf)
        strBuild.Append(bFullWeekSet.ToString())
        strBuild.Append(vbCrLf)
        For i As Integer = 0 To colFilter.Count - 1
            strBuild.Append(colFilter.Item(i).GetString)
            strBuild.Append(";")
        Next

        ' The separator after the last filter is dropped only when at least one filter exists, so
        ' an empty list leaves the text ending in a line break.
        If colFilter.Count > 0 Then strBuild.Remove(strBuild.Length - ";".Length, ";".Length)

        toString = strBuild.ToString
    End Function


    ''' <summary>
    ''' Adds to any filters already held and does not clear them first.
    ''' </summary>
    Public Sub LoadFilters(ByVal filter As String())

        For iFilter As Integer = 0 To filter.Length - 1 Step 3

            ' A trailing partial triple is skipped. With 7 elements, triples start at 0 and 3, and
            ' index 6 fails because 7 > 8 is false.
            If filter.Length > iFilter + 2 Then

                Dim fil As Filter, fromTime, toTime As Date

                ' Only the hour is kept, on a fixed date. A non-numeric string makes CType throw,
                ' and an hour outside 0–23 makes the Date constructor throw.
                fromTime = New Date(1900, 1, 1, CType(filter(iFilter + 1), Integer), 0, 0)
                toTime = New Date(1900, 1, 1, CType(filter(iFilter + 2), Integer), 0, 0)
                fil = New Filter(fromTime, toTime, CType(CType(filter(iFilter), Integer), System.DayOfWeek))
                colFilter.Add(fil)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Non-matching entries are skipped without breaking the chain. For Mon 0–0, Wed 5–9, Tue 0–0,
    ''' Thu 0–0 the count is 3: Monday matches, Wednesday is skipped, then Tuesday and Thursday each
    ''' match.
    ''' </summary>
    Public Function getOffsetDays() As Integer
        Dim offset As Integer = 0
        Dim lastDayOfWeek As DayOfWeek = DayOfWeek.Monday

        For iFilter As Integer = 0 To colFilter.Count - 1
            Select Case colFilter(iFilter).DayOfWeek
                Case DayOfWeek.Monday
                    ' A filter counts only if its day is the next one expected and both of its
                    ' hours are 0.
                    If (colFilter(iFilter).DayOfWeek = lastDayOfWeek And colFilter(iFilter).FromTime.Hour = 0) And colFilter(iFilter).ToTime.Hour = 0 Then
                        offset = offset + 1
                        lastDayOfWeek = DayOfWeek.Tuesday
                    End If
                Case DayOfWeek.Tuesday
                    If (colFilter(iFilter).DayOfWeek = lastDayOfWeek And colFilter(iFilter).FromTime.Hour = 0) And colFilter(iFilter).ToTime.Hour = 0 Then
                        offset = offset + 1
                        lastDayOfWeek = DayOfWeek.Wednesday
                    End If
                Case DayOfWeek.Wednesday
                    If (colFilter(iFilter).DayOfWeek = lastDayOfWeek And colFilter(iFilter).FromTime.Hour = 0) And colFilter(iFilter).ToTime.Hour = 0 Then
                        offset = offset + 1
                        lastDayOfWeek = DayOfWeek.Thursday
                    End If
                Case DayOfWeek.Thursday
                    If (colFilter(iFilter).DayOfWeek = lastDayOfWeek And colFilter(iFilter).FromTime.Hour = 0) And colFilter(iFilter).ToTime.Hour = 0 Then
                        offset = offset + 1
                        lastDayOfWeek = DayOfWeek.Friday
                    End If
                Case DayOfWeek.Friday
                    If (colFilter(iFilter).DayOfWeek = lastDayOfWeek And colFilter(iFilter).FromTime.Hour = 0) And colFilter(iFilter).ToTime.Hour = 0 Then
                        offset = offset + 1
                        lastDayOfWeek = DayOfWeek.Saturday
                    End If
                Case DayOfWeek.Saturday
                    If (colFilter(iFilter).DayOfWeek = lastDayOfWeek And colFilter(iFilter).FromTime.Hour = 0) And colFilter(iFilter).ToTime.Hour = 0 Then
                        offset = offset + 1
                        lastDayOfWeek = DayOfWeek.Sunday
                    End If
                Case DayOfWeek.Sunday
                    If (colFilter(iFilter).DayOfWeek = lastDayOfWeek And colFilter(iFilter).FromTime.Hour = 0) And colFilter(iFilter).ToTime.Hour = 0 Then
                        offset = offset + 1
                        ' After a Sunday match the chain wraps back to Monday, so a second week of
                        ' whole-day filters keeps adding to the count.
                        lastDayOfWeek = DayOfWeek.Monday
                    End If
            End Select
        Next

        Return offset

    End Function

End Class
