' Holds the program's settings in registry keys under LocalMachine, plus the file headers, date
' formats, extensions and CSV layout shared by the data, graph and export code. The constructor
' opens four keys once, with write access, and every Reg property reads or writes through them.
' The four on/off settings are stored as 1 or 0. Hour filters are kept as numbered subkeys of
' Hours, one per Filter, with hours times 100. Writing them replaces the whole Hours subtree.
Imports System.Globalization
Imports Microsoft.Win32


' Main system class
''' <summary>
''' Settings kept under LocalMachine, plus constants shared by the data, graph and export files.
''' </summary>
Public Class SoundLog
	' No of Value as string, determe no of values in cache >0 will enable readings.
	' Storing cache as arraylist of single
	' Calculated value is an extended class and no of type _value.
	' Calculated value is produced by _values.calc() function.

	' Data container in memory and harddisc
	Public Const VALUE_ARRAY_DELIMIT As String = ";"
	''' <summary>
	''' Separates one stored value from the next, one per line.
	''' </summary>
	Public Const VALUE_DELIMIT As String = vbCrLf
	Public Const HEADER_DATALOG As String = "[DataLog]"
	Public Const HEADER_GRAPHSERIE As String = "[GraphSerie]"
	Public Const HEADER_GRAPH As String = "[Graph]"
	Public Const HEADER_GRAPH_FILTER As String = "[GraphFilter]"
	Public Const HEADER_SELECTED_FILES As String = "[SelectedFiles]"
	Public Const HEADER_SELECTED_SERIES As String = "[SelectedSeries]"
	''' <summary>
	''' The pattern gives day, month and four-digit year joined by dots, then the time on a 24-hour
	''' clock without seconds.
	''' </summary>
	Public Const DATE_FORMAT As String = "dd.MM.yyyy HH:mm"
	Public Const FILE_DATE_FORMAT As String = "dd.MM.yyyy HH:mm"

	' Excel export file format
	Public Const CSV_FIELD_DELIMIT As String = ";"
	''' <summary>
	''' Header row of the CSV export, with the two columns split by CSV_FIELD_DELIMIT.
	''' </summary>
	Public Const CSV_HEADER As String = "Time;dB(A)"

	' Storage capacity
	Public Const MAX_CAPACITY As Integer = 256000

	' Registry settings path
	Private Const SLSYS_REG_SETTING As String = "SOFTWARE\QuavaRex\SoundLog\1.1"
	''' <summary>
	''' Value names stored under the settings key.
	''' </summary>
	Private Const SLSYS_KEY_SHOWSTARTUPHELP As String = "ShowStartupHelp"
	Private Const SLSYS_KEY_COMMPORT As String = "ComPort"
	Private Const SLSYS_KEY_LOCALE As String = "Locale"

	' Path entries
	Private Const SLSYS_REG_PATHS As String = "SOFTWARE\QuavaRex\SoundLog\1.1\Paths"
	''' <summary>
	''' Value names stored under the Paths key.
	''' </summary>
	Private Const SLSYS_KEY_HOMEPATH As String = "Home"
	Private Const SLSYS_KEY_DATAPATH As String = "DataLog"
	Private Const SLSYS_KEY_GRAPHPATH As String = "Graph"

	' Filters entries
	Private Const SLSYS_REG_FILTERS As String = "SOFTWARE\QuavaRex\SoundLog\1.1\Filters"
	''' <summary>
	''' On/off filter values stored under the Filters key.
	''' </summary>
	Private Const SLSYS_KEY_FULLHOUR As String = "FullHour"
	Private Const SLSYS_KEY_FULLDAY As String = "FullDay"
	Private Const SLSYS_KEY_FULLWEEK As String = "FullWeek"
	''' <summary>
	''' Each numbered subkey of this key holds one hour filter, read and written by RegHoursFilter.
	''' </summary>
	Private Const SLSYS_REG_FILTERHOURS As String = "SOFTWARE\QuavaRex\SoundLog\1.1\Filters\Hours"
	Private Const SLSYS_KEY_WEEKDAY As String = "WeekDay"
	Private Const SLSYS_KEY_FROMTIME As String = "FromHour"
	Private Const SLSYS_KEY_TOTIME As String = "ToHour"
	' DW - DateWeek
	' H - Hour
	' M - Minute
	' DW; H; M

	' Settings in registry storing locale key
	Private objReg As Registry
	' Registry keys
	Private objSettingKey As RegistryKey
	Private objPathKey As RegistryKey
	Private objFiltersKey As RegistryKey
	Private objFilterHoursKey As RegistryKey

	' DateFormat to load and save
	Private objDateFormat As New DateTimeFormatInfo

	''' <summary>
	''' OpenSubKey returns Nothing when a key does not exist, so the properties below rely on all
	''' four keys being present. The keys stay open for the life of the object.
	''' </summary>
	Public Sub New()
		' Load system setting
		objSettingKey = Registry.LocalMachine.OpenSubKey(SLSYS_REG_SETTING, True)
		objPathKey = Registry.LocalMachine.OpenSubKey(SLSYS_REG_PATHS, True)
		objFiltersKey = Registry.LocalMachine.OpenSubKey(SLSYS_REG_FILTERS, True)
		objFilterHoursKey = Registry.LocalMachine.OpenSubKey(SLSYS_REG_FILTERHOURS, True)

		' Set dateformat
		objDateFormat.FullDateTimePattern = DATE_FORMAT
	End Sub

	' Return DateFormat
	Public ReadOnly Property DateTimeFormat() As DateTimeFormatInfo
		Get
			' Returns the shared instance, so a caller that changes it changes the format that
			' every other caller sees.
			Return Me.objDateFormat
		End Get
	End Property

	Public ReadOnly Property FileGraphExtention() As String
		Get
			Return ".slg"
		End Get
	End Property

	Public ReadOnly Property FileDataExtention() As String
		Get
			Return ".sld"
		End Get
	End Property

	Public ReadOnly Property ExportExtention() As String
		Get
			Return ".csv"
		End Get
	End Property

	''' <summary>
	''' GetValue returns Object, and VB converts it to Short on return.
	''' </summary>
	Public Property RegComPort() As Short
		Get
			Return objSettingKey.GetValue(SLSYS_KEY_COMMPORT)
		End Get
		Set(ByVal Value As Short)
			objSettingKey.SetValue(SLSYS_KEY_COMMPORT, Value)
		End Set
	End Property

	''' <summary>
	''' Read as True whenever the stored value is not 0.
	''' </summary>
	Public Property RegShowStartupHelp() As Boolean
		Get
			If objSettingKey.GetValue(SLSYS_KEY_SHOWSTARTUPHELP) = 0 Then
				Return False
			End If
			Return True
		End Get
		Set(ByVal Value As Boolean)
			If Value Then
				objSettingKey.SetValue(SLSYS_KEY_SHOWSTARTUPHELP, 1)
			Else
				objSettingKey.SetValue(SLSYS_KEY_SHOWSTARTUPHELP, 0)
			End If
		End Set
	End Property

	''' <summary>
	''' FormStartup.InitText builds a CultureInfo from this value to pick its resource strings.
	''' </summary>
	Public Property RegLocale() As String
		Get
			Return objSettingKey.GetValue(SLSYS_KEY_LOCALE)
		End Get
		Set(ByVal Value As String)
			objSettingKey.SetValue(SLSYS_KEY_LOCALE, Value)
		End Set
	End Property

	Public Property RegDatalogPath() As String
		Get
			Return objPathKey.GetValue(SLSYS_KEY_DATAPATH)
		End Get
		Set(ByVal Value As String)
			objPathKey.SetValue(SLSYS_KEY_DATAPATH, Value)
		End Set
	End Property

	Public Property RegGraphPath() As String
		Get
			Return objPathKey.GetValue(SLSYS_KEY_GRAPHPATH)
		End Get
		Set(ByVal Value As String)
			objPathKey.SetValue(SLSYS_KEY_GRAPHPATH, Value)
		End Set
	End Property

	Public Property RegHomePath() As String
		Get
			Return objPathKey.GetValue(SLSYS_KEY_HOMEPATH)
		End Get
		Set(ByVal Value As String)
			objPathKey.SetValue(SLSYS_KEY_HOMEPATH, Value)
		End Set
	End Property

	''' <summary>
	''' Each filter flag below is stored in the same 1 or 0 form as RegShowStartupHelp.
	''' </summary>
	Public Property RegFullHourFilter() As Boolean
		Get
			If objFiltersKey.GetValue(SLSYS_KEY_FULLHOUR) = 0 Then
				Return False
			End If
			Return True
		End Get
		Set(ByVal Value As Boolean)
			If Value Then
				objFiltersKey.SetValue(SLSYS_KEY_FULLHOUR, 1)
			Else
				objFiltersKey.SetValue(SLSYS_KEY_FULLHOUR, 0)
			End If
		End Set
	End Property

	Public Property RegFullDayFilter() As Boolean
		Get
			If objFiltersKey.GetValue(SLSYS_KEY_FULLDAY) = 0 Then
				Return False
			End If
			Return True
		End Get
		Set(ByVal Value As Boolean)
			If Value Then
				objFiltersKey.SetValue(SLSYS_KEY_FULLDAY, 1)
			Else
				objFiltersKey.SetValue(SLSYS_KEY_FULLDAY, 0)
			End If
		End Set
	End Property

	Public Property RegFullWeekFilter() As Boolean
		Get
			If objFiltersKey.GetValue(SLSYS_KEY_FULLWEEK) = 0 Then
				Return False
			End If
			Return True
		End Get
		Set(ByVal Value As Boolean)
			If Value Then
				objFiltersKey.SetValue(SLSYS_KEY_FULLWEEK, 1)
			Else
				objFiltersKey.SetValue(SLSYS_KEY_FULLWEEK, 0)
			End If
		End Set
	End Property

	' DW; H; M
	Public Property RegHoursFilter() As ArrayList
		Get
			' Results array
			Dim arrFilters As New ArrayList
			' Filter object
			Dim objFilter As Filter
			' Key array
			For i As Short = 0 To Me.objFilterHoursKey.GetSubKeyNames().Length - 1
				' Init new
				objFilter = New Filter
				' Open registry
				Dim objFilterKey As RegistryKey = Registry.LocalMachine.OpenSubKey(SLSYS_REG_FILTERHOURS & "\" & objFilterHoursKey.GetSubKeyNames()(i))
				' The weekday is stored as the integer value of DayOfWeek, written by the setter
				' with CInt.
				objFilter.DayOfWeek = objFilterKey.GetValue(SLSYS_KEY_WEEKDAY)
				' A new Filter starts at midnight of Date's default day, so adding the stored
				' value divided by 100 sets the hour. For example, 1400 read back gives 14 hours,
				' so 14:00.
				objFilter.FromTime = objFilter.FromTime.AddHours(objFilterKey.GetValue(SLSYS_KEY_FROMTIME) / 100)
				objFilter.ToTime = objFilter.ToTime.AddHours(objFilterKey.GetValue(SLSYS_KEY_TOTIME) / 100)
				objFilterKey.Close()
				' Add to result
				arrFilters.Add(objFilter)
			Next
			' Returns a new list on each read, so changing it does not touch the registry until it
			' is assigned back.
			Return arrFilters
		End Get
		Set(ByVal Value As ArrayList)
			' Delete existing
			objFilterHoursKey.Close()
			' The open handle is closed first, then Hours is deleted and created again empty, and
			' then reopened with write access so the loop below can add subkeys.
			objFiltersKey.DeleteSubKeyTree("Hours")
			objFiltersKey.CreateSubKey("Hours").Close()

			' New filter hours key
			objFilterHoursKey = Registry.LocalMachine.OpenSubKey(SLSYS_REG_FILTERHOURS, True)

			' Add new filters
			Dim objFilter As RegistryKey
			' Subkeys are named 0, 1, 2 and so on, in list order.
			For i As Short = 0 To Value.Count - 1
				' Create
				objFilter = objFilterHoursKey.CreateSubKey(i.ToString())
				' Save data
				objFilter.SetValue(SLSYS_KEY_WEEKDAY, CInt(Value(i).DayOfWeek))
				' Only the hour is kept, so 14:45 is stored as 1400 and reads back as 14:00.
				objFilter.SetValue(SLSYS_KEY_FROMTIME, Value(i).FromTime.Hour * 100)
				objFilter.SetValue(SLSYS_KEY_TOTIME, Value(i).ToTime.Hour * 100)
				objFilter.Close()
			Next

		End Set
	End Property

End Class
