''' <summary>
''' Checks that DataLog.LoadFile raises FileLoadException both for a file whose line after the area
''' is not a date and for a path that does not exist.
''' </summary>
<Collection("Settings")>
Public Class DataLogTests
    Private ReadOnly objSettings As SettingsFixture

    Public Sub New(ByVal settings As SettingsFixture)
        objSettings = settings
    End Sub

    <Fact>
    Public Sub MalformedDataLogFileGivesFileLoadException()
        Dim file As String = Path.Combine(objSettings.Folder, "bad.sld")
        IO.File.WriteAllText(file, "[DataLog]" & vbCrLf & "Gården" & vbCrLf & "not a date" & vbCrLf)
        Assert.Throws(Of FileLoadException)(Sub() Call New DataLog().LoadFile(file))
        Assert.Throws(Of FileLoadException)(Sub() Call New DataLog().LoadFile(file & ".missing"))
    End Sub

End Class
