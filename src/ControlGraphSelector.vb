Public Class ControlGraphSelector

    ''' <summary>
    ''' Layout lives in the designer file; InitializeComponent builds the single button.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
