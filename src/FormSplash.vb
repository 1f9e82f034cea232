' Applies the saved locale to the thread's UI culture before InitializeComponent runs.
Partial Public Class FormSplash

    Public Sub New()
        MyBase.New()

        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(FormMain.SoundLog.RegLocale)
        InitializeComponent()

    End Sub

End Class
