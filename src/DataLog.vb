Imports System.IO
Imports System.Text

''' <summary>
''' One log read from the sound level meter: where and when it was taken, the reference level and
''' the raw readings, one every five minutes, ending at EndPeriod.
''' </summary>
Public Class DataLog

#Region "declarations"
    Private strArea As String = ""
    Private intReference As Integer
    Private dateStart As Date
    Private dateEnd As Date
    ''' <summary>
    ''' Holds DataLogValue items in reading order, earliest first. setPeriods and Export both assume
    ''' readings five minutes apart.
    ''' </summary>
    Private arrValues As New ArrayList
    ''' <summary>
    ''' Set only by the device constructor. loadData needs it and objProgress, while cancelRead
    ''' allows it to be Nothing.
    ''' </summary>
    Private objDevice As AxMSCommLib.AxMSComm
    Private objProgress As ProgressBar
    ''' <summary>
    ''' cancelRead clears this to end loadData's loop. It can do so from a handler that runs during
    ''' Application.DoEvents.
    ''' </summary>
    Private boReading As Boolean
    ' Seconds a read waits for the meter before it ends with what has come.
    Private Const READ_TIMEOUT As Integer = 10
#End Region

#Region "Constructors"
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Area, periods and reference keep their defaults until setArea, setReference and setPeriods
    ''' fill them after a read.
    ''' </summary>
    Public Sub New(ByVal device As AxMSCommLib.AxMSComm, ByVal progress As ProgressBar)
        objDevice = device
        objProgress = progress
    End Sub

    Public Sub New(ByVal area As String, ByVal startPeriod As Date, ByVal endPeriod As Date, ByVal reference As Integer)
        strArea = area
        dateStart = startPeriod
        dateEnd = endPeriod
        intReference = reference
    End Sub
#End Region

#Region "properties"
    Public ReadOnly Property Area() As String
        Get
            Return strArea
        End Get
    End Property

    Public ReadOnly Property Reference() As Integer
        Get
            Return intReference
        End Get
    End Property

    Public ReadOnly Property StartPeriod() As Date
        Get
            Return dateStart
        End Get
    End Property

    Public ReadOnly Property EndPeriod() As Date
        Get
            Return dateEnd
        End Get
    End Property

    ''' <summary>
    ''' The readings in dB for this log's reference level.
    ''' </summary>
    Public ReadOnly Property dBValueList() As Single()
        Get
            ' With no readings this declares arrDB(-1), an empty array, so callers get length 0.
            Dim arrDB(arrValues.Count - 1) As Single
            For intIndex As Integer = 0 To arrValues.Count - 1
                ' Each reading is converted with the current reference on every property read, so
                ' a later setReference changes the result.
                arrDB(intIndex) = CType(arrValues(intIndex), DataLogValue).DBValue(intReference)
            Next
            Return arrDB
        End Get
    End Property
#End Region

#Region "Meter"
    ''' <summary>
    ''' Reads the meter's stored readings on the given port: a line with their count, then one raw
    ''' reading a line. The progress bar follows the count; cancelRead ends the read.
    ''' </summary>
    Public Sub loadData(ByVal comPort As Short)
        Dim strBuffer As String = ""
        ' -1 means the count line has not arrived yet.
        Dim intCount As Integer = -1
        ' The timeout counts from the last data received, not from the start of the read.
        Dim dateLastData As Date = Now
        arrValues.Clear()
        objProgress.Value = 0
        Try
            objDevice.CommPort = comPort
            objDevice.PortOpen = True
            boReading = True
            ' Ends on cancel, once the announced number of readings is in, or after READ_TIMEOUT
            ' seconds of silence. A count of 0 ends the loop right after the count line, since 0
            ' readings equals 0.
            Do While boReading AndAlso arrValues.Count <> intCount AndAlso (Now - dateLastData).TotalSeconds < READ_TIMEOUT
                Dim strInput As String = objDevice.Input
                ' Only non-empty input resets the timer. The short sleep keeps an idle port from
                ' spinning the loop.
                If strInput.Length > 0 Then dateLastData = Now Else Threading.Thread.Sleep(20)
                ' A partial line stays in the buffer until its line feed arrives. Trim below
                ' removes a trailing carriage return.
                strBuffer &= strInput
                Dim intEnd As Integer = strBuffer.IndexOf(vbLf)
                ' Stops at the announced count, so lines past it stay in strBuffer and are dropped
                ' when the method returns.
                Do While intEnd >= 0 AndAlso arrValues.Count <> intCount
                    Dim strLine As String = strBuffer.Substring(0, intEnd).Trim()
                    strBuffer = strBuffer.Substring(intEnd + 1)
                    If intCount < 0 Then
                        ' The first complete line is the count. Non-numeric text throws an
                        ' exception that the IOException handler does not catch, but Finally still
                        ' closes the port.
                        intCount = CInt(strLine)
                        ' Max keeps Maximum at least 1 when the meter reports 0 readings.
                        objProgress.Maximum = Math.Max(intCount, 1)
                    Else
                        ' CShort throws on text outside the Short range.
                        arrValues.Add(New DataLogValue(CShort(strLine)))
                        objProgress.Value = arrValues.Count
                    End If
                    intEnd = strBuffer.IndexOf(vbLf)
                Loop
                ' Lets the form repaint and lets a cancel control call cancelRead mid-read.
                Application.DoEvents()
            Loop
        Catch ex As IOException
            MessageBox.Show(ex.Message, "COM" & comPort)
        Finally
            ' Closes the port on every exit: completion, timeout, cancel or exception.
            cancelRead()
        End Try
    End Sub

    Public Sub cancelRead()
        boReading = False
        If objDevice IsNot Nothing AndAlso objDevice.PortOpen Then objDevice.PortOpen = False
    End Sub

    Public Sub setArea(ByVal area As String)
        strArea = area
    End Sub

    Public Sub setReference(ByVal reference As Object)
        intReference = CInt(reference)
    End Sub

    ''' <summary>
    ''' The last reading was taken at endTime, each one before it five minutes earlier.
    ''' </summary>
    Public Sub setPeriods(ByVal endTime As Date)
        dateEnd = endTime
        ' Must follow loading. Example: 13 readings ending 12:00 give a start of 12:00 - 60 min =
        ' 11:00. With no readings, start equals end.
        dateStart = endTime.AddMinutes(-5 * Math.Max(arrValues.Count - 1, 0))
    End Sub
#End Region

#Region "File Methods"
    ''' <summary>
    ''' The block Graph.LoadFile reads back: header, area, start, end, reference and the raw readings.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim buffer As New StringBuilder
        ' Field order must match the ReadLine order in LoadFile.
        buffer.Append(SoundLog.HEADER_DATALOG & SoundLog.VALUE_DELIMIT)
        buffer.Append(strArea & SoundLog.VALUE_DELIMIT)
        buffer.Append(dateStart.ToString(FormMain.SoundLog.DateTimeFormat) & SoundLog.VALUE_DELIMIT)
        buffer.Append(dateEnd.ToString(FormMain.SoundLog.DateTimeFormat) & SoundLog.VALUE_DELIMIT)
        buffer.Append(intReference & SoundLog.VALUE_DELIMIT)
        ' String.Join calls ToString on each DataLogValue, so LoadValues can only read the file
        ' back if that text parses with CShort.
        buffer.Append(String.Join(SoundLog.VALUE_ARRAY_DELIMIT, arrValues.ToArray()) & SoundLog.VALUE_DELIMIT)
        Return buffer.ToString()
    End Function

    Public Sub LoadValues(ByVal values() As String)
        arrValues.Clear()
        For Each strValue As String In values
            ' Any entry that is not a whole number in Short range throws, which LoadFile reports
            ' as a wrong format.
            arrValues.Add(New DataLogValue(CShort(strValue)))
        Next
    End Sub

    Public Sub SaveFile(ByVal filename As String)
        ' Overwrites an existing file.
        File.WriteAllText(filename, ToString())
    End Sub

    Public Sub LoadFile(ByVal filename As String)
        Try
            Using inStream As New StreamReader(File.OpenRead(filename))
                If inStream.ReadLine() <> SoundLog.HEADER_DATALOG Then Throw New FormatException
                strArea = inStream.ReadLine()
                dateStart = DateTime.Parse(inStream.ReadLine(), FormMain.SoundLog.DateTimeFormat)
                dateEnd = DateTime.Parse(inStream.ReadLine(), FormMain.SoundLog.DateTimeFormat)
                intReference = CInt(inStream.ReadLine())
                ' At end of file ReadLine returns Nothing, and Split then throws
                ' NullReferenceException, which the handler below maps to a wrong format.
                LoadValues(inStream.ReadLine().Split(SoundLog.VALUE_ARRAY_DELIMIT.ToCharArray()))
            End Using
        Catch ex As FileNotFoundException
            Throw New FileLoadException("Fil: " & filename & " ikke fundet!")
        Catch ex As DirectoryNotFoundException
            Throw New FileLoadException("Fil: " & filename & " ikke fundet, forket mappe angivelse!")
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is ArgumentNullException OrElse TypeOf ex Is NullReferenceException
            Throw New FileLoadException("Fil: " & filename & " har et forkert format. Udpeg en anden måledata fil.")
        End Try
    End Sub

    ''' <summary>
    ''' CSV_HEADER, then a line a reading with its time and its dB value.
    ''' </summary>
    Public Sub Export(ByVal writer As TextWriter)
        Dim arrDB() As Single = dBValueList
        writer.WriteLine(SoundLog.CSV_HEADER)
        For intIndex As Integer = 0 To arrDB.Length - 1
            ' Times come from dateStart, so it must be set first. Example: index 3 is start + 15
            ' minutes.
            writer.WriteLine(dateStart.AddMinutes(5 * intIndex).ToString(SoundLog.DATE_FORMAT) & SoundLog.CSV_FIELD_DELIMIT & arrDB(intIndex))
        Next
    End Sub
#End Region

End Class
