Partial Public Class frmRename
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Shows only the first value in Alias.dat; any later values are left unread.
    ''' </summary>
    Private Sub frmRename_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Declare variables.
        Dim strRename As String

        'Open file.
        FileOpen(1, "Alias.dat", OpenMode.Input)

        'Set the variables.
        Input(1, strRename)
        FileClose(1)
        txtRename.Text = strRename
    End Sub

    ''' <summary>
    ''' Output mode replaces the whole file, so afterwards it holds only this one value.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Declare variables.
        Dim strRename As String

        'Set the variable.
        strRename = txtRename.Text

        'Open the file.
        FileOpen(1, "Alias.dat", OpenMode.Output)

        'Write to file.
        Write(1, strRename)
        FileClose(1)

        'Close form window.
        Me.Close()
    End Sub
End Class
