Imports Alias3

''' <summary>The File, Format, Tools and Help menus.</summary>
Public Class MenuTests
    Inherits ListTest

    ''' <summary>
    ''' Types each name and clicks add, returning the same form so the call can wrap Start or
    ''' Reopen.
    ''' </summary>
    Private Function Add(Main As frmMain, ParamArray Names As String()) As frmMain
        For Each Name In Names
            Main.cboName.Text = Name
            Main.btnNameAdd.PerformClick()
        Next
        Return Main
    End Function

    ''' <summary>
    ''' Opens a list through OpenList directly, skipping the file dialog that File &gt; Open shows.
    ''' </summary>
    Private Function Reopen(Path As String) As frmMain
        Dim Main = Start()
        Main.OpenList(Path)
        Return Main
    End Function

    <Fact>
    Public Sub NewGivesABlankListWithTheDefaultFieldsAndColours()
        WriteList("Friends.lst", "Ann")
        Dim Main = Reopen("Friends.lst")
        ' New drops the loaded list and restores the blank list's name, the default field labels
        ' and the colours: white background, light gray labels, black text.
        Main.mnuNew.PerformClick()
        Assert.Equal("NewList.lst", Main.txtList.Text)
        Assert.Empty(Main.cboName.Items)
        Assert.Equal("Nickname", Main.lblField1.Text)
        Assert.Equal(Color.White, Main.BackColor)
        Assert.Equal(Color.LightGray, Main.lblName.BackColor)
        Assert.Equal(Color.Black, Main.txtField1.ForeColor)
    End Sub

    <Fact>
    Public Sub SaveWritesTheListUnderTheNameShownAddingLst()
        ' The file has no extension; Save still writes Friends.lst, and the reopen reads that file
        ' back with both names and the original field labels.
        WriteList("Friends", "Ann")
        Dim Main = Add(Reopen("Friends"), "Bob")
        ' Save shows a "Saving..." box that must be answered, or the click would not return.
        Answer("Saving...", "OK")
        Main.mnuSave.PerformClick()
        Main = Reopen("Friends.lst")
        Assert.Equal({"Ann", "Bob"}, Main.cboName.Items.Cast(Of String))
        Assert.Equal("Real Name", Main.lblField1.Text)
    End Sub

    <Fact>
    Public Sub SaveAsWritesANewFileThatLaterSavesUse()
        Dim Main = Add(Start(), "Ann")
        ' Choosing "Copy" in the save dialog gives Copy.lst in the test folder; its full path
        ' becomes the list name, and no NewList.lst is written.
        Choose(Main.SaveFileDialog, "Copy")
        Answer("Saving...", "OK")
        Main.mnuSaveAs.PerformClick()
        Dim Copy = IO.Path.Combine(Folder, "Copy.lst")
        Assert.Equal(Copy, Main.txtList.Text)
        Assert.False(IO.File.Exists("NewList.lst"))
        Main = Reopen(Copy)
        Assert.Equal(Copy, Main.txtList.Text)
        Assert.Equal({"Ann"}, Main.cboName.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub SaveAsTextWritesEachNameWithItsFieldsAndAliases()
        WriteList("Friends.lst", "Ann", "Bob")
        Dim Main = Reopen("Friends.lst")
        ' The text file takes the chosen name plus .txt; each name is followed by its eight
        ' labelled fields, then an Alias': heading with its aliases one per line.
        Choose(Main.SaveFileDialogText, "Friends")
        Answer("Saving...", "OK")
        Main.mnuSaveAsText.PerformClick()
        Dim Text = IO.File.ReadAllText("Friends.txt")
        Assert.Contains("List: Friends.lst" & vbCrLf & "Name: Ann" & vbCrLf & "Real Name: Ann 1" & vbCrLf & "Age: Ann 2", Text)
        Assert.Contains("Other: Bob 8" & vbCrLf & "Alias':" & vbCrLf & "Bobie" & vbCrLf, Text)
        Assert.Contains("Bobo" & vbCrLf, Text)
    End Sub

    <Fact>
    Public Sub ClosingWithChangesAsksAndSavesOnlyOnYes()
        Dim Main = Add(Start(), "Ann")
        ' Closing with unsaved names asks on "Wait!"; No closes without writing a file, while Yes
        ' saves before closing.
        Answer("Wait!", "No")
        Main.Close()
        Assert.False(IO.File.Exists("NewList.lst"))

        Main = Add(Start(), "Bob")
        Answer("Wait!", "Yes")
        Answer("Saving...", "OK")
        Main.Close()
        Assert.Equal({"Bob"}, Reopen("NewList.lst").cboName.Items.Cast(Of String))
    End Sub

    ''' <summary>
    ''' The colour dialog picks a colour by scroll bar position; the asserts below tie each index to
    ''' a colour, for example 6 to Blue.
    ''' </summary>
    Private Sub Pick(Item As MenuItem, Index As Integer)
        Answer("Color", Sub(F)
                            Dim Slider = CType(F, frmColor)
                            Slider.HScrollBar.Value = Index
                            Slider.btnOK.PerformClick()
                        End Sub)
        Item.PerformClick()
    End Sub

    <Fact>
    Public Sub FormatRecoloursAndRenamesFieldsAndSaveKeepsBoth()
        Dim Main = Start()
        ' Each colour reaches every control of its kind, such as the picture label for labels, the
        ' set-picture button for text and the alias combo for boxes.
        Pick(Main.mnuBackgroundColor, 6)
        Pick(Main.mnuLabelColor, 17)
        Pick(Main.mnuTextColor, 11)
        Pick(Main.mnuTextboxColor, 0)
        Answer("Modify Fields...", Sub(F)
                                       Dim Changer = CType(F, frmModify)
                                       Changer.txtField1.Text = "Real Name"
                                       Changer.txtField8.Text = "Pets"
                                       Changer.btnOK.PerformClick()
                                   End Sub)
        ' Only fields 1 and 8 are edited, so field 2 keeps its label, Age.
        Main.mnuModifyFields.PerformClick()
        Answer("Saving...", "OK")
        Main.mnuSave.PerformClick()

        ' Each check runs on the live form and on a fresh form that reads the saved file, so Save
        ' must write both the colours and the labels.
        For Each Shown In {Main, Reopen("NewList.lst")}
            Assert.Equal(Color.Blue, Shown.BackColor)
            Assert.Equal(Color.Red, Shown.lblPicture.BackColor)
            Assert.Equal(Color.Yellow, Shown.lblField8.ForeColor)
            Assert.Equal(Color.Yellow, Shown.btnSetPic.ForeColor)
            Assert.Equal(Color.Black, Shown.txtField3.BackColor)
            Assert.Equal(Color.Black, Shown.cboAlias.BackColor)
            Assert.Equal("Real Name", Shown.lblField1.Text)
            Assert.Equal("Age", Shown.lblField2.Text)
            Assert.Equal("Pets", Shown.lblField8.Text)
        Next
    End Sub

    <Fact>
    Public Sub ListSizeCountsNamesAndAliases()
        WriteList("Friends.lst", "Ann", "Bob", "Cy")
        ' Each name from WriteList has two aliases, in slot 1 and slot 200, so three names give
        ' six; the empty slots between them are not counted.
        Assert.Equal("This list contains 3 names and 6 aliases.", Message("List Size", AddressOf Reopen("Friends.lst").mnuListSize.PerformClick))
    End Sub

    <Fact>
    Public Sub DefaultListIsSetForTheNextStartAndCleared()
        WriteList("Friends.lst", "Ann")
        Dim Main = Reopen("Friends.lst")
        Answer("Default List", "OK")
        ' The default list applies to the next form started, which opens Friends.lst; clearing it
        ' makes the next start blank again.
        Main.mnuDefaultList.PerformClick()
        Assert.Equal({"Ann"}, Start().cboName.Items.Cast(Of String))
        Answer("Default List", "OK")
        Main.mnuClearDefaultList.PerformClick()
        Assert.Equal("NewList.lst", Start().txtList.Text)
    End Sub

    <Fact>
    Public Sub HelpShowsItsTabsAndNotesOpen()
        Dim Main = Start()
        Main.mnuHelp.PerformClick()
        ' Help is shown without blocking, so it can be found among the open forms and closed
        ' directly, while Notes is modal and needs an armed answer.
        Dim Help = Application.OpenForms.OfType(Of frmHelp).Single()
        Assert.Equal({"General", "Lists", "Name & Alias", "Formats & Tools"}, Help.TabControl1.TabPages.Cast(Of TabPage).Select(Function(T) T.Text))
        Help.Close()
        Dim Shown = ""
        Answer("Notes", Sub(F)
                            Shown = CType(F, frmNotes).Label1.Text
                            F.Close()
                        End Sub)
        Main.mnuNotes.PerformClick()
        Assert.Equal("Notes for v3.0", Shown)
    End Sub
End Class
