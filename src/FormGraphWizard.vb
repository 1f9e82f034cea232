Option Explicit On 

Imports System.Threading
Imports System.Globalization
Public Class FormGraphWizard
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        MyBase.New()

        'Set the correct language setting for the controls.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(FormMain.SoundLog.RegLocale)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Entry never sets activeStep, so activeStep is set first to give the tab selection at the
        ' end of ShowStep a valid page.
        activeStep = WizardStep.Files
        ' Entry loads strCurrentDir from the registry setting, and must run before Files, which
        ' lists that folder.
        ShowStep(WizardStep.Entry)
        ShowStep(WizardStep.Files)
    End Sub

#End Region

    Private objParentForm As Object
    Dim objTmpGraph As New Graph
    Private objGraph As Graph
    Private reBuildFilesList As Boolean = True
    Private reBuildSeriesList As Boolean = True
    Private activeStep As WizardStep
    ''' <summary>
    ''' Files and Setup double as TabControlWizard tab indexes, because ShowStep ends by assigning
    ''' activeStep to SelectedIndex. Changing these values changes which tab page is shown.
    ''' </summary>
    Public Enum WizardStep
        Entry = -1
        Files = 2
        Setup = 3
        Done = 9
    End Enum
    Private strCurrentDir As String

    Public Sub New(ByRef objGraph As Graph, ByVal currentStep As WizardStep)
        'This call is required by the Windows Form Designer.
        Me.New()
        'Update the current graph with the form.
        Me.objGraph = objGraph
        ' This is set after Me.New() has already shown Files. FormGraphWizard_Load checks for
        ' Setup here to restore a saved graph.
        Me.activeStep = currentStep
    End Sub

    Public Sub New(ByRef objGraph As Graph, ByRef objParentForm As Object)
        'This call is required by the Windows Form Designer.
        Me.New()
        'Update the current graph with the form.
        Me.objGraph = objGraph
        'Keep a reference to the parent form (used for refreshing its contents when properties have changed).
        Me.objParentForm = objParentForm
    End Sub
    Private Sub ShowStep(ByVal stepToShow As WizardStep)
        Select Case stepToShow
            Case WizardStep.Entry
                strCurrentDir = FormMain.SoundLog.RegDatalogPath
                LabelCatalogPath.Text = strCurrentDir
            Case WizardStep.Files
                activeStep = stepToShow
                Dim dataLogStore As New DataLogStore
                If reBuildFilesList Then
                    dataLogStore.PathPattern = strCurrentDir
                    CheckedListSelectedFiles.Items.Clear()
                    CheckedListSelectedFiles.Items.AddRange(dataLogStore.FileList)
                    CheckedListSelectedFiles.CheckOnClick = True
                    reBuildFilesList = False
                End If
            Case WizardStep.Setup
                activeStep = stepToShow

                'First make sure that all series contain data from logfiles.
                If reBuildSeriesList Then

                    'Clear the temp graph object.
                    objTmpGraph.clear()
                    ' The real graph is emptied and refilled from the checked files on every
                    ' rebuild, so it never keeps data from files that were unchecked.
                    objGraph.clear()
                    Dim idx As Int16
                    Dim aFile As DataLog
                    Dim Serie As GraphSerie
                    ' The Int16 counter limits this to 32767 checked files. With no checked files
                    ' the loop does not run.
                    For idx = 0 To CheckedListSelectedFiles.CheckedItems.Count - 1
                        aFile = New DataLog
                        Try
                            aFile.LoadFile(strCurrentDir + "\" + CheckedListSelectedFiles.CheckedItems.Item(idx))
                            'Add data to the temp graph
                            objTmpGraph.AddDataLog(aFile)
                            'Add data to the real graph
                            objGraph.AddDataLog(aFile)

                            'Add a new graph serie.
                            Serie = New GraphSerie(Graph.ZoomLevel.Minutes)
                            Serie.SerieType = Graph.GraphType.dBGraph
                            Serie.Name = aFile.Area
                            Serie.reference = CStr(aFile.Reference)
                            Serie.StartDate = aFile.StartPeriod
                            Serie.ySerie = aFile.dBValueList
                            objTmpGraph.AddSerie(Serie)
                            reBuildSeriesList = False
                        Catch ex As System.IO.FileLoadException
                            MessageBox.Show(ex.Message, "Filvalidering")
                            activeStep = WizardStep.Files
                            reBuildSeriesList = True
                        End Try
                    Next

                    'Add series to series checkbox.
                    CheckedListSelectedSeries.Items.Clear()
                    Dim series As Int16
                    For series = 0 To objTmpGraph.GraphSeries.Count - 1
                        ' Every series is added already checked.
                        CheckedListSelectedSeries.Items.Add(objTmpGraph.GraphSeries(series), True)
                    Next
                    CheckedListSelectedSeries.CheckOnClick = True

                    ' A file that did not load sent the wizard back to Files, to rebuild from there.
                    reBuildSeriesList = (activeStep = WizardStep.Files)
                End If

                'Set a the region the default name for the graph (just to get a user friendly name).
                If objGraph.DatalogFiles.Count Then
                    TextBoxGraphName.Text = objGraph.DatalogFiles.Item(0).Area
                End If

                TextBoxGraphName.Focus()

            Case WizardStep.Done
                'Transfer values from form to graph object.
                objGraph.Name = TextBoxGraphName.Text
                objGraph.CompareHours = CheckBoxCompareHours.Checked
                objGraph.CompareDays = CheckBoxCompareDays.Checked
                objGraph.CompareWeeks = CheckBoxCompareWeeks.Checked
                'Add all picked series.
                Dim series As Int16
                ' For each checked series, SerieType is switched to AvgGraph and then to
                ' BackgroundGraph before each buildSeries call, for hours, days and weeks. That
                ' makes up to six derived series per series, and the switch must come before each
                ' call.
                For series = 0 To CheckedListSelectedSeries.CheckedItems.Count - 1
                    'Copy filter and add difference series.
                    CheckedListSelectedSeries.CheckedItems.Item(series).useFilter(objGraph.GraphFilter)
                    'Add serie.
                    objGraph.AddSerie(CheckedListSelectedSeries.CheckedItems.Item(series))
                    'Make sure that we will not add difference graphs to average graphs. add all possible difference graphs to be added when the graphs have been redrawn. 
                    If Not objGraph.NoSeries Then
                        'Add difference series.
                        'dB(A)
                        CheckedListSelectedSeries.CheckedItems.Item(series).SerieType = Graph.GraphType.AvgGraph
                        objGraph.AddSeries(CheckedListSelectedSeries.CheckedItems.Item(series).buildSeries(Graph.ZoomLevel.Hours, objGraph.CompareHours))
                        CheckedListSelectedSeries.CheckedItems.Item(series).SerieType = Graph.GraphType.BackgroundGraph
                        objGraph.AddSeries(CheckedListSelectedSeries.CheckedItems.Item(series).buildSeries(Graph.ZoomLevel.Hours, objGraph.CompareHours))
                        'dB(A) days.
                        CheckedListSelectedSeries.CheckedItems.Item(series).SerieType = Graph.GraphType.AvgGraph
                        objGraph.AddSeries(CheckedListSelectedSeries.CheckedItems.Item(series).buildSeries(Graph.ZoomLevel.Days, objGraph.CompareDays))
                        CheckedListSelectedSeries.CheckedItems.Item(series).SerieType = Graph.GraphType.BackgroundGraph
                        objGraph.AddSeries(CheckedListSelectedSeries.CheckedItems.Item(series).buildSeries(Graph.ZoomLevel.Days, objGraph.CompareDays))
                        'dB(A) weeks.
                        CheckedListSelectedSeries.CheckedItems.Item(series).SerieType = Graph.GraphType.AvgGraph
                        objGraph.AddSeries(CheckedListSelectedSeries.CheckedItems.Item(series).buildSeries(Graph.ZoomLevel.Weeks, objGraph.CompareWeeks))
                        CheckedListSelectedSeries.CheckedItems.Item(series).SerieType = Graph.GraphType.BackgroundGraph
                        objGraph.AddSeries(CheckedListSelectedSeries.CheckedItems.Item(series).buildSeries(Graph.ZoomLevel.Weeks, objGraph.CompareWeeks))

                        'Change serietype back to original.
                        CheckedListSelectedSeries.CheckedItems.Item(series).SerieType = Graph.GraphType.dBGraph

                    End If
                Next

                'Close the window.
                Me.Close()
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Select
        'Show current step in the tab control.
        TabControlWizard.SelectedIndex = activeStep
    End Sub

    ''' <summary>
    ''' The four Cancel handlers are identical, one per tab page.
    ''' </summary>
    Private Sub ButtonCancel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel1.Click
        'Close the window.
        Me.Close()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub ButtonCancel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel2.Click
        'Close the window.
        Me.Close()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub ButtonCencel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCencel3.Click
        'Close the window.
        Me.Close()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub ButtonCancel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel4.Click
        'Close the window.
        Me.Close()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' The folder must exist before its files can be listed.
    ''' </summary>
    Private Sub ButtonNext1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext1.Click
        'Check if the catalog path exist.
        If System.IO.Directory.Exists(strCurrentDir) Then
            ShowStep(WizardStep.Files)
        Else
            Dim objResourceManager As New Resources.ResourceManager(GetType(FormGraphWizard))
            MessageBox.Show(strCurrentDir & objResourceManager.GetString("messageNoCatalog"))
        End If
    End Sub

    Private Sub ButtonNext2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext2.Click
        'Make sure that a datalog file is selected before continue.
        If CheckedListSelectedFiles.CheckedItems.Count Then
            ShowStep(WizardStep.Setup)
        Else
            Dim objResourceManager As New Resources.ResourceManager(GetType(FormGraphWizard))
            MessageBox.Show(objResourceManager.GetString("messageNoDataFile"))
        End If
    End Sub

    Private Sub ButtonFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFinish.Click
        ' Done runs first; the file and series names saved below are what FormGraphWizard_Load
        ' uses to re-check items when the wizard is reopened at Setup.
        ShowStep(WizardStep.Done)
        Dim idx As Int32
        'Add datalog files to graph object.
        objGraph.Dir = strCurrentDir
        ' Cleared so the saved selection replaces the previous one rather than adding to it.
        objGraph.SelectedFiles.Clear()
        For idx = 0 To CheckedListSelectedFiles.CheckedItems.Count - 1
            objGraph.SelectedFiles.Add(CheckedListSelectedFiles.CheckedItems.Item(idx).ToString)
        Next
        'Add series to graph object.
        objGraph.SelectedSeries.Clear()
        For idx = 0 To CheckedListSelectedSeries.CheckedItems.Count - 1
            ' Series are saved and matched later by their ToString text.
            objGraph.SelectedSeries.Add(CheckedListSelectedSeries.CheckedItems.Item(idx).ToString)
        Next


    End Sub

    Private Sub ButtonPrev4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrev4.Click
        ' The file list is kept unless the folder changed, so earlier checks remain.
        ShowStep(WizardStep.Files)
    End Sub

    Private Sub ButtonFilter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New FormFilter(objGraph.GraphFilter)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' A new folder makes both the file list and the series list stale, so the next step rebuilds
    ''' them.
    ''' </summary>
    Private Sub TextDir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextDir.TextChanged
        reBuildFilesList = True
        reBuildSeriesList = True
    End Sub

    Private Sub CheckedListSelectedFiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListSelectedFiles.SelectedIndexChanged, CheckedListSelectedFiles.ItemCheck
        ' A changed file selection or check means the series list is rebuilt the next time Setup is
        ' shown.
        reBuildSeriesList = True
    End Sub

    Public Sub initHelpProvider()
        'Enable help buttons for this window.
        HelpButton = True

        ' Only ButtonCancel1 gets a help string.
        HelpProvider.SetHelpString(ButtonCancel1, "Ved at trykke her kan du fortryde oprettelse af denne målegraf.")
    End Sub

    Private Sub FormGraphWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only a wizard created with the Setup step restores a saved graph; the other constructor
        ' starts at Files.
        If activeStep = WizardStep.Setup Then
            'Display the the graph settings window.
            TabControlWizard.SelectedIndex = activeStep
            'Get the log file folder.
            strCurrentDir = objGraph.Dir
            LabelCatalogPath.Text = strCurrentDir
            ' The list was built for the folder of the setting; this lists the graph's own folder.
            reBuildFilesList = True
            ShowStep(WizardStep.Files)
            Dim idx As Int32
            For idx = 0 To CheckedListSelectedFiles.Items.Count - 1
                If objGraph.SelectedFiles.Contains(CheckedListSelectedFiles.Items(idx).ToString) Then
                    CheckedListSelectedFiles.SetItemChecked(idx, True)
                End If
            Next
            ' This loads the re-checked files into the graph and rebuilds the series list from
            ' them, every series checked; then only the saved ones stay checked.
            ShowStep(WizardStep.Setup)
            For idx = 0 To CheckedListSelectedSeries.Items.Count - 1
                CheckedListSelectedSeries.SetItemChecked(idx, objGraph.SelectedSeries.Contains(CheckedListSelectedSeries.Items(idx).ToString))
            Next

            'Add graph properties to form.
            TextBoxGraphName.Text = objGraph.Name
            CheckBoxCompareHours.Checked = objGraph.CompareHours
            CheckBoxCompareDays.Checked = objGraph.CompareDays
            CheckBoxCompareWeeks.Checked = objGraph.CompareWeeks
            'Keep the lists as they have been loaded.
            reBuildFilesList = False
            reBuildSeriesList = False
        End If

    End Sub

    Private Sub ButtonFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFilter.Click
        ' The filter edited here is applied to each checked series by useFilter when the wizard
        ' finishes.
        Dim f As New FormFilter(objGraph.GraphFilter)
        f.ShowDialog()
    End Sub

    Private Sub ButtonDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDir.Click
        Dim selDir As New BrowseForFoldersDialog
        ' The folder dialog opens at the current folder. On OK the file list is rebuilt for the
        ' new folder.
        selDir.Path = strCurrentDir
        If selDir.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            strCurrentDir = selDir.Path
            reBuildFilesList = True
            ShowStep(WizardStep.Files)
            LabelCatalogPath.Text = strCurrentDir
        End If
    End Sub

End Class
