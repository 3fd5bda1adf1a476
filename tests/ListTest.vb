<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a fresh working directory holding Blank.jpg, since the program reads and
''' writes Alias.dat, Default.dat, its lists and Blank.jpg there.
''' </summary>
Public MustInherit Class ListTest
    Protected ReadOnly Folder As String

    Protected Sub New()
        Folder = IO.Path.Combine(IO.Path.GetTempPath(), "Alias3Tests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Blank.jpg"), IO.Path.Combine(Folder, "Blank.jpg"))
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>Shows a new main window, as the program's start does.</summary>
    Protected Function Start() As Alias3.frmMain
        Dim Main As New Alias3.frmMain
        Main.Show()
        Return Main
    End Function

    ''' <summary>
    ''' Writes a list in the layout that Save writes: field names "Real Name", "Age" and so on,
    ''' colours Blue, Red, Yellow and Black, then each name with the aliases name &amp; "ie" in
    ''' slot 1 and name &amp; "o" in slot 200, and the values name &amp; " 1" to " 8". Only the
    ''' first name has a picture, Blank.jpg.
    ''' </summary>
    Protected Sub WriteList(Path As String, ParamArray Names As String())
        FileOpen(1, Path, OpenMode.Output)
        Write(1, Path, "Real Name", "Age", "City", "Phone", "Email", "Chat", "Notes", "Other", 6, 17, 11, 0)
        For Each Name In Names
            Write(1, Name, Name & "ie")
            For Looper = 2 To 199
                Write(1, "")
            Next
            Write(1, Name & "o", If(Name = Names(0), IO.Path.Combine(Folder, "Blank.jpg"), ""))
            For Looper = 1 To 8
                Write(1, Name & " " & Looper)
            Next
        Next
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Once a form captioned Caption is shown (a dialog, a message box or another window), hands
    ''' it to Act. Started before the click that opens it, since ShowDialog does not return.
    ''' </summary>
    Protected Sub Answer(Caption As String, Act As Action(Of Form))
        Answer(Function(F) F.Text = Caption, Act)
    End Sub

    Protected Sub Answer(Match As Func(Of Form, Boolean), Act As Action(Of Form))
        Dim Tick As New Timer With {.Interval = 50}
        AddHandler Tick.Tick, Sub()
                                  For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                      If Match(F) AndAlso F.Visible Then
                                          Tick.Stop()
                                          Act(F)
                                          Exit For
                                      End If
                                  Next
                              End Sub
        Tick.Start()
    End Sub

    ''' <summary>Answers the form captioned Caption by pressing its button labelled Label.</summary>
    Protected Sub Answer(Caption As String, Label As String)
        Answer(Caption, Sub(F) Press(F, Label))
    End Sub

    Private Sub Press(F As Form, Label As String)
        F.Controls.OfType(Of Button).First(Function(B) B.Text = Label).PerformClick()
    End Sub

    ''' <summary>
    ''' Answers the next file dialog with this file in the test's folder. The name is made whole,
    ''' since Mono's dialog opens in the folder it last showed. The dialog runs for a second
    ''' first: it makes thumbnails of the pictures it lists and can deadlock when closed meanwhile.
    ''' </summary>
    Protected Sub Choose(Dialog As FileDialog, Path As String)
        Dim Caption = If(TypeOf Dialog Is OpenFileDialog, "Open", "Save As")
        Dim Ticks = 0
        Dialog.FileName = IO.Path.Combine(Folder, Path)
        Answer(Function(F)
                   If F.Text = Caption Then Ticks += 1
                   Return Ticks > 20
               End Function, Sub(F) Press(F, If(Caption = "Open", "Open", "Save")))
    End Sub

    ''' <summary>
    ''' Clicks, closes the message box captioned Caption that the click shows and returns its text,
    ''' which Mono's message box keeps in a private field.
    ''' </summary>
    Protected Function Message(Caption As String, Click As Action) As String
        Dim Said = ""
        Answer(Caption, Sub(F)
                            Said = CStr(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F))
                            F.Close()
                        End Sub)
        Click()
        Return Said
    End Function
End Class
