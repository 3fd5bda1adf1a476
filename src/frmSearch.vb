Partial Public Class frmSearch

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        AddHandler Me.Load, AddressOf frmSearch_Load
    End Sub

    Const ListSize As Integer = 500
    Dim ListName As String
    Dim Names(ListSize) As String
    Dim Aliases(ListSize, 200) As String
    Dim PicturePath(ListSize) As String
    Dim FieldName(8) As String
    Dim FieldValue(ListSize, 8) As String
    Dim BackgroundColor, LabelColor, TextColor, TextboxColor As Integer
    Dim ItemsFound As Integer
    Dim Values(100) As String
    Dim WNames(100) As String
    Dim Looper, Looper2 As Integer

    ''' <summary>
    ''' Alias.dat holds the list's name, which frmMain's Search wrote; the list is read from its
    ''' file into this form's own arrays. A list never saved has no file, and then nothing is
    ''' found.
    ''' </summary>
    Private Sub frmSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Temp As String
        FileOpen(1, "Alias.dat", OpenMode.Input)
        Input(1, Temp)
        FileClose(1)
        Try
            frmMain.ReadList(Temp, ListName, FieldName, BackgroundColor, LabelColor, TextColor, TextboxColor, Names, Aliases, PicturePath, FieldValue)
        Catch
            FileClose(1)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the hit list on every keystroke. Hits fill Values and WNames from slot 1, so
    ''' ItemsFound ends one past the last hit.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ItemsFound = 1  'Value of 1 because this value is directly associated with the highest value allowed by the scroll bar maximum which is calculated automatically
        ' Clears all 101 slots so hits from the previous text don't show.
        For Looper = 0 To 100
            Values(Looper) = ""
            WNames(Looper) = ""
        Next
        ' Entries 1 to ListSize are scanned and slot 0 is never read. For each entry the name is
        ' checked first, then fields 1 to 8, then aliases 1 to 200, which sets the listing order.
        ' The field and alias hits check the limit too, so one entry can't fill past slot 99.
        For Looper = 1 To ListSize
            If ItemsFound < 100 Then
                ' The empty check stops blank fields from matching, so an empty search box finds
                ' nothing.
                If Names(Looper) = txtSearch.Text And Names(Looper) <> "" Then
                    Values(ItemsFound) = "Name: " & Names(Looper)
                    WNames(ItemsFound) = Names(Looper)
                    ItemsFound = ItemsFound + 1
                End If
                For Looper2 = 1 To 8
                    If FieldValue(Looper, Looper2) = txtSearch.Text And FieldValue(Looper, Looper2) <> "" And ItemsFound < 100 Then
                        Values(ItemsFound) = FieldName(Looper2) & ": " & FieldValue(Looper, Looper2)
                        WNames(ItemsFound) = Names(Looper)
                        ItemsFound = ItemsFound + 1
                    End If
                Next
                For Looper2 = 1 To 200
                    If Aliases(Looper, Looper2) = txtSearch.Text And Aliases(Looper, Looper2) <> "" And ItemsFound < 100 Then
                        Values(ItemsFound) = "Alias: " & Aliases(Looper, Looper2)
                        WNames(ItemsFound) = Names(Looper)
                        ItemsFound = ItemsFound + 1
                    End If
                Next
            End If
        Next

        'Updates the maximum and calls the display function
        ScrollBar.Maximum = 0
        ' Eight rows show at once and LargeChange is 1, so Value can reach Maximum. Example: 10
        ' hits leave ItemsFound at 11, Maximum becomes 3, and the last view shows slots 4 to 11.
        If ItemsFound > 8 Then
            ScrollBar.Maximum = ItemsFound - 8
        End If
        Display()
    End Sub

    ''' <summary>
    ''' Shows slots Value+1 to Value+8. Labels are cleared first so a row whose lookup throws stays
    ''' blank.
    ''' </summary>
    Public Sub Display()
        lblValue1.Text = ""
        lblValue2.Text = ""
        lblValue3.Text = ""
        lblValue4.Text = ""
        lblValue5.Text = ""
        lblValue6.Text = ""
        lblValue7.Text = ""
        lblValue8.Text = ""
        lblName1.Text = ""
        lblName2.Text = ""
        lblName3.Text = ""
        lblName4.Text = ""
        lblName5.Text = ""
        lblName6.Text = ""
        lblName7.Text = ""
        lblName8.Text = ""

        Try
            lblValue1.Text = Values(ScrollBar.Value + 1)
            lblName1.Text = WNames(ScrollBar.Value + 1)
        Catch
        End Try
        Try
            lblValue2.Text = Values(ScrollBar.Value + 2)
            lblName2.Text = WNames(ScrollBar.Value + 2)
        Catch
        End Try
        Try
            lblValue3.Text = Values(ScrollBar.Value + 3)
            lblName3.Text = WNames(ScrollBar.Value + 3)
        Catch
        End Try
        Try
            lblValue4.Text = Values(ScrollBar.Value + 4)
            lblName4.Text = WNames(ScrollBar.Value + 4)
        Catch
        End Try
        Try
            lblValue5.Text = Values(ScrollBar.Value + 5)
            lblName5.Text = WNames(ScrollBar.Value + 5)
        Catch
        End Try
        Try
            lblValue6.Text = Values(ScrollBar.Value + 6)
            lblName6.Text = WNames(ScrollBar.Value + 6)
        Catch
        End Try
        Try
            lblValue7.Text = Values(ScrollBar.Value + 7)
            lblName7.Text = WNames(ScrollBar.Value + 7)
        Catch
        End Try
        Try
            lblValue8.Text = Values(ScrollBar.Value + 8)
            lblName8.Text = WNames(ScrollBar.Value + 8)
        Catch
        End Try
    End Sub

    Private Sub ScrollBar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBar.Scroll
        Display()
    End Sub
End Class
