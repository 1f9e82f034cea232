''' <summary>
''' Gives the tests a settings store of their own: the program's defaults installed in a new
''' folder that MONO_REGISTRY_PATH names, before SoundLog first opens it, with the datalog and
''' graph folders in that folder too. All tests share it and run one at a time.
''' </summary>
Public Class SettingsFixture
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "soundlog-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        For Each source As String In Directory.GetFiles(Path.Combine(bin, "Settings"), "values.xml", SearchOption.AllDirectories)
            Dim target As String = Path.Combine(Folder, "registry", source.Substring(Path.Combine(bin, "Settings").Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.WriteAllText(target, File.ReadAllText(source).Replace("@HOME@", bin).Replace("@DATA@", Folder))
        Next
        Directory.CreateDirectory(Path.Combine(Folder, "DataLog"))
        Directory.CreateDirectory(Path.Combine(Folder, "Graph"))
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Folder, "registry"))
    End Sub
End Class

<CollectionDefinition("Settings")>
Public Class SettingsCollection
    Implements ICollectionFixture(Of SettingsFixture)
End Class
