<Collection("Settings")>
Public Class DataLogTests
    Private ReadOnly objSettings As SettingsFixture

    Public Sub New(ByVal settings As SettingsFixture)
        objSettings = settings
    End Sub

    <Fact>
    Public Sub DataLogRoundTripsThroughTheGraphFile()
        Dim log As New DataLog("Gården", New Date(2026, 3, 2, 8, 0, 0), New Date(2026, 3, 2, 8, 10, 0), 90)
        log.LoadValues(New String() {"100", "1000", "31"})
        Dim graph As New Graph
        graph.AddDataLog(log)
        Dim file As String = Path.Combine(objSettings.Folder, "roundtrip.slg")
        graph.SaveFile(file)

        Dim loaded As DataLog = New Graph(file).DatalogFiles(0)
        Assert.Equal("Gården", loaded.Area)
        Assert.Equal(New Date(2026, 3, 2, 8, 0, 0), loaded.StartPeriod)
        Assert.Equal(New Date(2026, 3, 2, 8, 10, 0), loaded.EndPeriod)
        Assert.Equal(90, loaded.Reference)
        Assert.Equal(log.dBValueList, loaded.dBValueList)
    End Sub

    <Fact>
    Public Sub MalformedDataLogFileGivesFileLoadException()
        Dim file As String = Path.Combine(objSettings.Folder, "bad.sld")
        IO.File.WriteAllText(file, "[DataLog]" & vbCrLf & "Gården" & vbCrLf & "not a date" & vbCrLf)
        Assert.Throws(Of FileLoadException)(Sub() Call New DataLog().LoadFile(file))
        Assert.Throws(Of FileLoadException)(Sub() Call New DataLog().LoadFile(file & ".missing"))
    End Sub

End Class
