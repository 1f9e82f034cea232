''' <summary>
''' Gives the tests a settings store of their own: the program's defaults installed in a new
''' folder that MONO_REGISTRY_PATH names, before SoundLog first opens it, with the datalog and
''' graph folders in that folder too. All tests share it and run one at a time; an exception
''' inside a window's handler reaches the test instead of a dialog.
''' </summary>
Public Class SettingsFixture
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "soundlog-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        For Each source As String In Directory.GetFiles(Path.Combine(bin, "Settings"), "values.xml", SearchOption.AllDirectories)
            Dim target As String = Path.Combine(Folder, "registry", source.Substring(Path.Combine(bin, "Settings").Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.WriteAllText(target, File.ReadAllText(source).Replace("@HOME@", bin.TrimEnd("/"c) & "/").Replace("@DATA@", Folder))
        Next
        Directory.CreateDirectory(Path.Combine(Folder, "DataLog"))
        Directory.CreateDirectory(Path.Combine(Folder, "Graph"))
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Folder, "registry"))
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
    End Sub
End Class

<CollectionDefinition("Settings")>
Public Class SettingsCollection
    Implements ICollectionFixture(Of SettingsFixture)
End Class

Public Module Helpers
    ''' <summary>
    ''' Runs open, which shows a modal window of type T, and once that window is up runs steps on it;
    ''' the steps end by closing it. Fails when no such window came up.
    ''' </summary>
    Public Sub Drive(Of T As Form)(ByVal open As Action, ByVal steps As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        Dim failure As Exception = Nothing
        Dim shown As Boolean = False
        AddHandler timer.Tick, Sub()
                                   Dim window As T = Application.OpenForms.OfType(Of T)().LastOrDefault()
                                   If window Is Nothing OrElse Not window.Visible Then Return
                                   timer.Stop()
                                   shown = True
                                   Try
                                       steps(window)
                                   Catch ex As Exception
                                       failure = ex
                                       window.Close()
                                   End Try
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception("in " & GetType(T).Name, failure)
        Assert.True(shown, GetType(T).Name & " did not come up")
    End Sub

    ''' <summary>
    ''' A datalog file of the given raw readings, written as the log wizard writes it.
    ''' </summary>
    Public Function WriteDataLog(ByVal folder As String, ByVal area As String, ByVal lastReading As Date, ByVal reference As Integer, ByVal ParamArray raw() As String) As String
        Dim log As New DataLog(area, lastReading.AddMinutes(-5 * (raw.Length - 1)), lastReading, reference)
        log.LoadValues(raw)
        Dim file As String = Path.Combine(folder, area & ".sld")
        log.SaveFile(file)
        Return file
    End Function

    ''' <summary>
    ''' A new datalog folder in parent, set as the DataLog folder, holding Nord (60 and 70 dB) and
    ''' Syd (70 and 72 dB), both read Monday 2 March 2026 at 10:50 and 10:55 with reference 70.
    ''' </summary>
    Public Function TwoDataLogs(ByVal parent As String) As String
        Dim folder As String = Path.Combine(parent, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        WriteDataLog(folder, "Nord", New Date(2026, 3, 2, 10, 55, 0), 70, "6", "56")
        WriteDataLog(folder, "Syd", New Date(2026, 3, 2, 10, 55, 0), 70, "56", "100")
        FormMain.SoundLog.RegDatalogPath = folder
        Return folder
    End Function

    ''' <summary>
    ''' The main window's New graph, through the wizard over both datalogs.
    ''' </summary>
    Public Function NewGraph(ByVal main As FormMain, ByVal compare As Boolean) As FormGraph
        Drive(Of FormGraphWizard)(AddressOf main.addGraph,
            Sub(w)
                Assert.Equal(New Object() {"Nord.sld", "Syd.sld"}, w.CheckedListSelectedFiles.Items.Cast(Of Object)().ToArray())
                ' Without a checked file the wizard says so and stays.
                Drive(Of Form)(AddressOf w.ButtonNext2.PerformClick, Sub(message) message.Close())
                Assert.Equal(2, w.TabControlWizard.SelectedIndex)
                w.CheckedListSelectedFiles.SetItemChecked(0, True)
                w.CheckedListSelectedFiles.SetItemChecked(1, True)
                w.ButtonNext2.PerformClick()
                Assert.Equal(2, w.CheckedListSelectedSeries.CheckedItems.Count)
                Assert.Equal("Nord", w.TextBoxGraphName.Text)
                w.CheckBoxCompareHours.Checked = compare
                ' A Tuesday window, which leaves these Monday readings alone.
                Drive(Of FormFilter)(AddressOf w.ButtonFilter.PerformClick,
                    Sub(f)
                        Assert.False(f.NumericUpDownFrom2.Enabled)
                        f.CheckBox2.Checked = True
                        f.NumericUpDownFrom2.Value = 8
                        f.NumericUpDownTo2.Value = 17
                        f.ButtonOk.PerformClick()
                    End Sub)
                w.ButtonFinish.PerformClick()
            End Sub)
        Return main.MdiChildren.OfType(Of FormGraph)().Last()
    End Function
End Module
