Public Class frmHelp

    ''' <summary>
    ''' All help text is set by InitializeComponent; there is no runtime logic.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
