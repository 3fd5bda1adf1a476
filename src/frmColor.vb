''' <summary>
''' Lets the user choose a background colour with a horizontal scroll bar and saves the choice when
''' OK is pressed. The scroll handler maps each position from 0 to 19 to one fixed colour, while the
''' OK handler writes the bar's position, not the colour, to a file before closing the form.
''' </summary>
Public Class frmColor

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' A value outside 0 to 19 matches no branch and leaves the background unchanged; position 5,
    ''' for example, gives Cyan.
    ''' </summary>
    Private Sub HScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar.Scroll
        If HScrollBar.Value = 0 Then BackColor = Color.Black
        If HScrollBar.Value = 1 Then BackColor = Color.LightGray
        If HScrollBar.Value = 2 Then BackColor = Color.DarkViolet
        If HScrollBar.Value = 3 Then BackColor = Color.Violet
        If HScrollBar.Value = 4 Then BackColor = Color.BlueViolet
        If HScrollBar.Value = 5 Then BackColor = Color.Cyan
        If HScrollBar.Value = 6 Then BackColor = Color.Blue
        If HScrollBar.Value = 7 Then BackColor = Color.DarkBlue
        If HScrollBar.Value = 8 Then BackColor = Color.DarkGreen
        If HScrollBar.Value = 9 Then BackColor = Color.Green
        If HScrollBar.Value = 10 Then BackColor = Color.GreenYellow
        If HScrollBar.Value = 11 Then BackColor = Color.Yellow
        If HScrollBar.Value = 12 Then BackColor = Color.Gold
        If HScrollBar.Value = 13 Then BackColor = Color.Orange
        If HScrollBar.Value = 14 Then BackColor = Color.DarkOrange
        If HScrollBar.Value = 15 Then BackColor = Color.Brown
        If HScrollBar.Value = 16 Then BackColor = Color.Pink
        If HScrollBar.Value = 17 Then BackColor = Color.Red
        If HScrollBar.Value = 18 Then BackColor = Color.DarkRed
        If HScrollBar.Value = 19 Then BackColor = Color.White
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Output mode replaces any existing Alias.dat in the working directory.
        FileOpen(1, "Alias.dat", OpenMode.Output)
        Write(1, HScrollBar.Value)
        FileClose(1)
        Me.Close()
    End Sub
End Class
