' An MDI main window that shows a splash for about three seconds on load, then opens startup help
' if the shared settings ask for it. Graph windows come either from the graph wizard or from a
' chosen file. Every child window it opens goes into objChildFormList, and the child's Closed
' event takes it out again. InitText sets the UI culture from the shared SoundLog locale, relabels
' this form's menus from resources and passes the call on to each listed child. The Options menu
' runs InitText again, so a changed language reaches all open windows.
Imports System.Drawing.Printing
Partial Public Class FormMain
    ''' <summary>
    ''' Shared settings this form reads: the graph and home folders, the locale, the graph file
    ''' extension and the startup-help flag.
    ''' </summary>
    Public Shared SoundLog As New SoundLog

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread, so the entry point is
    ''' marked STAThread.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New FormMain())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        InitText()
    End Sub

    ''' <summary>
    ''' Open child windows that InitText must relabel. Items are plain objects, so InitText on them
    ''' is a late-bound call.
    ''' </summary>
    Dim objChildFormList As New System.Collections.ArrayList

    ''' <summary>
    ''' The wizard fills objChild.Graph before the window is shown. If the wizard is cancelled, the
    ''' child is never shown or listed.
    ''' </summary>
    Public Sub addGraph()
        Dim objChild As New FormGraph
        Dim objGraphWizard As New FormGraphWizard(objChild.Graph, Me)
        If (objGraphWizard.ShowDialog() = DialogResult.OK) Then
            objChild.MdiParent = Me
            objChild.Show()
            objChildFormList.Add(objChild)
            AddHandler objChild.Closed, AddressOf ChildFormClosed
        End If
    End Sub
    ''' <summary>
    ''' The wizard runs modally and gets this form. Nothing is added to the child list here.
    ''' </summary>
    Public Sub loadData()
        Dim objLogWizard As FormLogWizard
        objLogWizard = New FormLogWizard(Me)
        objLogWizard.ShowDialog()
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub

    Private Sub MenuItemTileVertical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(System.Windows.Forms.MdiLayout.TileVertical)
    End Sub

    Private Sub MenuItemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExit.Click
        Me.Close()
    End Sub

    Private Sub MenuItemNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemNew.Click
        addGraph()
    End Sub
    ''' <summary>
    ''' InitText sets this value, so it exists before any Open click, since the constructor calls
    ''' InitText.
    ''' </summary>
    Dim strFileDialogFilterName As String
    Private Sub MenuItemOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemOpen.Click
        OpenFileDialogGraph.InitialDirectory = SoundLog.RegGraphPath
        ' For a filter name "Graphs" and an extension ".abc", this gives "Graphs (*.abc)|*.abc".
        ' The extension must therefore carry its own dot.
        OpenFileDialogGraph.Filter = strFileDialogFilterName & " (" & "*" & SoundLog.FileGraphExtention & ")" & "|*" & SoundLog.FileGraphExtention
        ' Cleared so that the previous selection is not offered again.
        OpenFileDialogGraph.FileName = ""
        OpenFileDialogGraph.AddExtension = True
        If OpenFileDialogGraph.ShowDialog() = DialogResult.OK Then
            Dim objChild As FormGraph
            ' A file that is no graph opens no window; its message is shown, as the graph wizard does.
            Try
                objChild = New FormGraph(OpenFileDialogGraph.FileName)
            Catch ex As System.IO.FileLoadException
                MessageBox.Show(ex.Message, "Filvalidering")
                Exit Sub
            End Try
            objChild.MdiParent = Me
            objChild.Text = "Ny målegraf"
            objChild.Show()
            objChildFormList.Add(objChild)
            AddHandler objChild.Closed, AddressOf ChildFormClosed
        End If
    End Sub

    Private Sub MenuItemLogData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemLogData.Click
        loadData()
    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objSplash As New FormSplash
        objSplash.Show()
        Dim startTime As DateTime
        startTime = DateTime.Now
        Dim objTimeSpan As TimeSpan
        ' This busy loop pumps messages so the splash keeps painting, but the main form's load
        ' waits for it to end.
        Do
            Application.DoEvents()
            objTimeSpan = DateTime.Now - startTime
        Loop Until objTimeSpan.Seconds >= 3
        objSplash.Close()

        If SoundLog.RegShowStartupHelp Then
            showStartupHelp()
        End If
    End Sub
    ''' <summary>
    ''' The startup window is listed like a graph window, so language changes reach it too.
    ''' </summary>
    Public Sub showStartupHelp()
        Dim objChild As New FormStartup(Me)
        objChild.MdiParent = Me
        objChild.Show()
        objChildFormList.Add(objChild)
        AddHandler objChild.Closed, AddressOf ChildFormClosed
    End Sub
    Public Sub showHelp()
        ' The path is plain concatenation, so RegHomePath needs a trailing separator. Locale
        ' "da-DK" gives "manual.da-DK.pdf".
        ' Mono cannot open a document by itself, so the desktop's xdg-open opens it.
        System.Diagnostics.Process.Start("xdg-open", """" & SoundLog.RegHomePath & "manual." & SoundLog.RegLocale & ".pdf""")
    End Sub

    ''' <summary>
    ''' Both flags go straight to FormOption. The dialog is modal, so the caller resumes only after
    ''' it closes.
    ''' </summary>
    Public Sub showOptionDialog(ByVal onlyDir As Boolean, ByVal onlyFilter As Boolean)
        Dim objOption As New FormOption(onlyDir, onlyFilter)
        objOption.ShowDialog()
    End Sub

    Private Sub MenuItemStartup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemStartup.Click
        showStartupHelp()
    End Sub

    Private Sub MenuItemOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemOptions.Click
        showOptionDialog(False, False)
        ' The options may have changed the locale, so the menus and the open children are
        ' relabeled.
        InitText()
    End Sub

    Private Sub MenuItemHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemHelp.Click
        showHelp()
    End Sub

    Public Sub InitText()
        ' The culture is set first so that the ResourceManager below picks that culture's
        ' resources. A locale name that CultureInfo rejects throws here.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(SoundLog.RegLocale)
        Dim resources As New System.Resources.ResourceManager(GetType(FormMain))
        Dim intCount As Int32
        MenuFile.Text = resources.GetString("MenuFile.Text")
        MenuItemNew.Text = resources.GetString("MenuItemNew.Text")
        MenuItemOpen.Text = resources.GetString("MenuItemOpen.Text")
        MenuItemSave.Text = resources.GetString("MenuItemSave.Text")
        MenuItemClose.Text = resources.GetString("MenuItemClose.Text")
        MenuItem13.Text = resources.GetString("MenuItem13.Text")
        MenuItemLogData.Text = resources.GetString("MenuItemLogData.Text")
        MenuItem5.Text = resources.GetString("MenuItem5.Text")
        MenuItemOptions.Text = resources.GetString("MenuItemOptions.Text")
        MenuItem11.Text = resources.GetString("MenuItem11.Text")
        MenuItemExit.Text = resources.GetString("MenuItemExit.Text")
        MenuWindow.Text = resources.GetString("MenuWindow.Text")
        MenuHelp.Text = resources.GetString("MenuHelp.Text")
        MenuItemStartup.Text = resources.GetString("MenuItemStartup.Text")
        MenuItem10.Text = resources.GetString("MenuItem10.Text")
        MenuItemHelp.Text = resources.GetString("MenuItemHelp.Text")
        OpenFileDialogGraph.Title = resources.GetString("OpenFileDialogGraph.Title")
        ' This is kept for MenuItemOpen_Click, which builds the file filter from it.
        strFileDialogFilterName = resources.GetString("OpenFileDialogGraphFilter.Title")
        Me.Text = resources.GetString("$this.Text")
        MenuItemUpdates.Text = resources.GetString("MenuItemUpdates.Text")
        MenuItemExport.Text = resources.GetString("MenuItemExport.Text")

        ' Each listed child must expose InitText, or this late-bound call fails at run time.
        For intCount = 0 To objChildFormList.Count - 1
            objChildFormList(intCount).InitText()
        Next
    End Sub

    Private Sub ChildFormClosed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A closed window leaves the list, which no longer passes InitText on to it.
        objChildFormList.Remove(sender)
    End Sub

    ''' <summary>
    ''' The downloads page opens through xdg-open, as the manual does.
    ''' </summary>
    Private Sub MenuItemUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUpdates.Click
        System.Diagnostics.Process.Start("xdg-open", "http://www.vendor-downloads.example/SoundLog/Downloads.htm")
    End Sub
End Class
