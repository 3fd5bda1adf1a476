Imports Alias3

''' <summary>The start, File > Open, Tools > Search and Help > About.</summary>
Public Class StartTests
    Inherits ListTest

    <Fact>
    Public Sub StartShowsTheDefaultListOrElseABlankOne()
        ' With no Default.dat the form opens the blank NewList.lst with the default labels, and
        ' Save is already enabled.
        Dim Main = Start()
        Assert.Equal("NewList.lst", Main.txtList.Text)
        Assert.Empty(Main.cboName.Items)
        Assert.Equal("Nickname", Main.lblField1.Text)
        Assert.True(Main.mnuSave.Enabled)

        WriteList("Friends.lst", "Ann", "Bob")
        ' Default.dat holds the list's path as one quoted field, the form that Write gives.
        FileOpen(1, "Default.dat", OpenMode.Output)
        Write(1, "Friends.lst")
        FileClose(1)
        Main = Start()
        Assert.Equal("Friends.lst", Main.txtList.Text)
        Assert.Equal({"Ann", "Bob"}, Main.cboName.Items.Cast(Of String))

        ' A Default.dat that names a missing file falls back to the blank list rather than
        ' failing.
        IO.File.Delete("Friends.lst")
        Main = Start()
        Assert.Equal("NewList.lst", Main.txtList.Text)
        Assert.Empty(Main.cboName.Items)
    End Sub

    <Fact>
    Public Sub OpenReplacesTheListWithTheFileAndShowsEachName()
        WriteList("Three.lst", "Ann", "Bob", "Cy")
        WriteList("Two.lst", "Dee", "Eve")
        Dim Main = Start()
        ' Each open is answered separately; the second replaces the first list entirely, so only
        ' Dee and Eve remain.
        Choose(Main.OpenFileDialog, "Three.lst")
        Main.mnuOpen.PerformClick()
        Choose(Main.OpenFileDialog, "Two.lst")
        Main.mnuOpen.PerformClick()

        Assert.Equal("Two.lst", Main.txtList.Text)
        Assert.Equal({"Dee", "Eve"}, Main.cboName.Items.Cast(Of String))
        Assert.Equal("Real Name", Main.lblField1.Text)
        Assert.Equal("Other", Main.lblField8.Text)
        ' The header's colour indices 6, 17, 11 and 0 come out as Blue, Red, Yellow and Black for
        ' the background, labels, text and boxes.
        Assert.Equal(Color.Blue, Main.BackColor)
        Assert.Equal(Color.Red, Main.lblAlias.BackColor)
        Assert.Equal(Color.Yellow, Main.txtField1.ForeColor)
        Assert.Equal(Color.Black, Main.cboName.BackColor)

        ' Setting the name text loads that name's fields and aliases; Dee is this file's first
        ' name, so only Dee has Blank.jpg and shows the picture.
        Main.cboName.Text = "Dee"
        Assert.Equal("Dee 1", Main.txtField1.Text)
        Assert.Equal("Dee 8", Main.txtField8.Text)
        Assert.Equal({"Deeie", "Deeo"}, Main.cboAlias.Items.Cast(Of String))
        Assert.True(Main.picPicture.Visible)
        Main.cboName.Text = "Eve"
        Assert.Equal("Eve 2", Main.txtField2.Text)
        Assert.False(Main.picPicture.Visible)
    End Sub

    <Fact>
    Public Sub SearchFindsNamesFieldValuesAndAliasesOfTheList()
        Dim Main = Start()
        Main.mnuSearch.PerformClick()
        Dim Search = Application.OpenForms.OfType(Of frmSearch).Single()
        ' A field label is not a hit: with the blank list, Nickname finds nothing.
        Search.txtSearch.Text = "Nickname"
        Assert.Equal("", Search.lblValue1.Text)
        Search.Close()

        WriteList("Friends.lst", "Ann", "Bob")
        Main.OpenList("Friends.lst")
        Main.mnuSearch.PerformClick()
        Search = Application.OpenForms.OfType(Of frmSearch).Single()

        ' The first hit goes in row 1 with a prefix telling where it matched (Name, the field's
        ' label or Alias), and for field and alias hits the owning name is shown beside it.
        Search.txtSearch.Text = "Bob"
        Assert.Equal("Name: Bob", Search.lblValue1.Text)
        Search.txtSearch.Text = "Bob 2"
        Assert.Equal("Age: Bob 2", Search.lblValue1.Text)
        Assert.Equal("Bob", Search.lblName1.Text)
        Search.txtSearch.Text = "Annie"
        Assert.Equal("Alias: Annie", Search.lblValue1.Text)
        Assert.Equal("Ann", Search.lblName1.Text)
        Search.txtSearch.Text = ""
        Assert.Equal("", Search.lblValue1.Text)
        Search.Close()

        ' 150 names, each with all eight fields "x": hits stop at 99, and names past 100 are found.
        FileOpen(1, "Many.lst", OpenMode.Output)
        ' The header holds the list name, the eight labels and four colour indices; each record is
        ' a name, then 201 empty alias and picture slots, then eight "x" values.
        Write(1, "Many.lst", "1", "2", "3", "4", "5", "6", "7", "8", 19, 1, 0, 19)
        For N = 1 To 150
            Write(1, "N" & N)
            Write(1, Enumerable.Repeat(CObj(""), 201).ToArray())
            Write(1, Enumerable.Repeat(CObj("x"), 8).ToArray())
        Next
        FileClose(1)
        Main.OpenList("Many.lst")
        Main.mnuSearch.PerformClick()
        Search = Application.OpenForms.OfType(Of frmSearch).Single()
        ' N150 comes after the hundredth name, so names are searched to the end even though hits
        ' are capped.
        Search.txtSearch.Text = "N150"
        Assert.Equal("Name: N150", Search.lblValue1.Text)
        Search.txtSearch.Text = "x"
        ' Searching for x matches all eight fields of all 150 names, far over the cap; 92 is the
        ' scroll range the form sets once the cap is reached.
        Assert.Equal(92, Search.ScrollBar.Maximum)
        Search.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramAndItsVersion()
        Dim Shown = ""
        Answer("About", Sub(F)
                            ' The About text is gathered from the captions of the form's top-level
                            ' controls.
                            Shown = String.Join(" ", F.Controls.Cast(Of Control).Select(Function(C) C.Text))
                            F.Close()
                        End Sub)
        Start().mnuAbout.PerformClick()
        Assert.Contains("Alias3", Shown)
        Assert.Contains("3.0", Shown)
    End Sub
End Class
