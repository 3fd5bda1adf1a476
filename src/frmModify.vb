Partial Public Class frmModify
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
    ''' Fills the eight boxes from Alias.dat in file order. A missing file, or fewer than eight
    ''' values in it, raises an error here.
    ''' </summary>
    Private Sub frmModify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Declare variables.
        Dim strFields(8) As String
        Dim intCounter As Integer

        'Open the file.
        With Me
            FileOpen(1, "Alias.dat", OpenMode.Input)

            'Set the variables.
            For intCounter = 1 To 8
                ' Slot 0 of the array is never used; slots 1 to 8 match txtField1 to txtField8.
                Input(1, strFields(intCounter))
            Next intCounter
            FileClose(1)
            .txtField1.Text = strFields(1)
            .txtField2.Text = strFields(2)
            .txtField3.Text = strFields(3)
            .txtField4.Text = strFields(4)
            .txtField5.Text = strFields(5)
            .txtField6.Text = strFields(6)
            .txtField7.Text = strFields(7)
            .txtField8.Text = strFields(8)
        End With
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Declare variables.
        Dim strFields(8) As String
        Dim intCounter As Integer

        'Set variables.
        strFields(1) = Me.txtField1.Text
        strFields(2) = Me.txtField2.Text
        strFields(3) = Me.txtField3.Text
        strFields(4) = Me.txtField4.Text
        strFields(5) = Me.txtField5.Text
        strFields(6) = Me.txtField6.Text
        strFields(7) = Me.txtField7.Text
        strFields(8) = Me.txtField8.Text

        'Open the file.
        FileOpen(1, "Alias.dat", OpenMode.Output)
        'Write to the file.
        For intCounter = 1 To 8
            ' Write quotes each value and separates them with commas, so Input in the Load handler
            ' reads them back in this same order.
            Write(1, strFields(intCounter))
        Next intCounter
        FileClose(1)

        'Close the form window.
        Me.Close()
    End Sub
End Class
