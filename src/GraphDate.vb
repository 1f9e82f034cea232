''' <summary>
''' Holds one date and derives from it where a graph's time span starts and ends at a given zoom
''' level. The one-argument firstInterval gives the start of the enclosing hour, day or Monday-based
''' week, and lastInterval gives the start of the next one. trunc moves back by one further unit.
''' The two-argument firstInterval calls the one-argument version and, for any graph type other than
''' dBGraph, shifts its start back by an hour or a day. Every method reads only the date stored
''' through graphDate, so that date must be set first; a level that no Case matches returns the
''' default Date.
''' </summary>
Public Class GraphDate
    Private dateDate As Date

    Public Property graphDate() As Date
        Get
            Return dateDate
        End Get
        Set(ByVal Value As Date)
            dateDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Steps back from the stored date by one unit of the zoom level, except Minutes, which returns
    ''' the date unchanged.
    ''' </summary>
    Public Function trunc(ByVal level As Graph.ZoomLevel) As Date

        Select Case level

            Case Graph.ZoomLevel.Minutes
                trunc = dateDate
                Exit Function

            Case Graph.ZoomLevel.Hours
                ' Gives the start of the previous hour, for example 10:55 gives 09:00; at hour 0
                ' it gives 23:00 of the day before.
                trunc = dateDate.Date.AddHours(dateDate.Hour - 1)
                Exit Function

            Case Graph.ZoomLevel.Days
                trunc = dateDate.Date.AddDays(-1)
                Exit Function

            Case Graph.ZoomLevel.Weeks
                ' (DayOfWeek + 6) Mod 7 counts days since Monday: Wednesday (3) gives 2, Sunday
                ' (0) gives 6. The result is the Monday of the previous week.
                trunc = dateDate.Date.AddDays(((CInt(dateDate.DayOfWeek) + 6) Mod 7) * -1)
                trunc = trunc.AddDays(-7)
                Exit Function
        End Select
    End Function

    Public Function firstInterval(ByVal interval As Graph.ZoomLevel) As Date

        Select Case interval

            Case Graph.ZoomLevel.Minutes
                firstInterval = dateDate.Date.AddHours(dateDate.Hour)
                Exit Function

            Case Graph.ZoomLevel.Hours
                firstInterval = dateDate.Date
                Exit Function

            Case Graph.ZoomLevel.Days
                firstInterval = dateDate.Date.AddDays(((CInt(dateDate.DayOfWeek) + 6) Mod 7) * -1)
                Exit Function

            Case Graph.ZoomLevel.Weeks
                firstInterval = dateDate.Date.AddDays(((CInt(dateDate.DayOfWeek) + 6) Mod 7) * -1)
                Exit Function
        End Select

    End Function

    ''' <summary>
    ''' For graph types other than dBGraph, the start moves back by one hour for Hours, and by one
    ''' day for Days and Weeks.
    ''' </summary>
    Public Function firstInterval(ByVal interval As Graph.ZoomLevel, ByVal type As Graph.GraphType) As Date

        Select Case type
            Case Graph.GraphType.dBGraph
                Return firstInterval(interval)
            Case Else
                Select Case interval
                    Case Graph.ZoomLevel.Minutes
                        Return firstInterval(interval)
                    Case Graph.ZoomLevel.Hours
                        firstInterval = firstInterval(interval)
                        firstInterval = firstInterval.AddHours(-1)
                        Return firstInterval
                    Case Graph.ZoomLevel.Days
                        firstInterval = firstInterval(interval)
                        firstInterval = firstInterval.AddDays(-1)
                        Return firstInterval
                    Case Graph.ZoomLevel.Weeks
                        firstInterval = firstInterval(interval)
                        firstInterval = firstInterval.AddDays(-1)
                        Return firstInterval
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Returns the start of the next hour, the next day, or the next Monday.
    ''' </summary>
    Public Function lastInterval(ByVal interval As Graph.ZoomLevel) As Date

        Select Case interval

            Case Graph.ZoomLevel.Minutes
                lastInterval = dateDate.Date.AddHours(dateDate.Hour + 1)
                Exit Function

            Case Graph.ZoomLevel.Hours
                lastInterval = dateDate.Date.AddDays(1)
                Exit Function

            Case Graph.ZoomLevel.Days
                ' Adds 7 minus the days since Monday, so a Monday gives the following Monday and a
                ' Sunday gives the next day.
                lastInterval = dateDate.Date.AddDays(7 - ((CInt(dateDate.DayOfWeek) + 6) Mod 7))
                Exit Function

            Case Graph.ZoomLevel.Weeks
                lastInterval = dateDate.Date.AddDays(7 - ((CInt(dateDate.DayOfWeek) + 6) Mod 7))
                Exit Function
        End Select

    End Function

End Class
