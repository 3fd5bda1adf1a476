Imports Alias3

''' <summary>Names, aliases, the picture, the eight fields and the menu rules.</summary>
Public Class EditTests
    Inherits ListTest

    ''' <summary>
    ''' The answer is armed before the click because the rename dialog is modal, so PerformClick
    ''' does not return until it closes; the timer callback fills the box and presses OK while that
    ''' dialog runs.
    ''' </summary>
    Private Sub Rename(Main As frmMain, Button As Button, NewText As String)
        Answer("Rename", Sub(F)
                             Dim Changer = CType(F, frmRename)
                             Changer.txtRename.Text = NewText
                             Changer.btnOK.PerformClick()
                         End Sub)
        Button.PerformClick()
    End Sub

    <Fact>
    Public Sub NamesAreAddedRefusedTwiceRenamedAndRemoved()
        Dim Main = Start()
        Main.cboName.Text = "Ann"
        Main.btnNameAdd.PerformClick()
        Main.txtField1.Text = "Annie"
        Main.cboName.Text = "Bob"
        ' The menu item is expected to add a name exactly as the button does, giving two names.
        Main.mnuAddName.PerformClick()
        Main.cboName.Text = "Ann"
        ' A second add of a listed name shows the error box and leaves the items as they were;
        ' Message arms the answer, clicks, then returns the box's text.
        Assert.Equal("That name already exists in the list.", Message("Error!", AddressOf Main.btnNameAdd.PerformClick))
        Assert.Equal({"Ann", "Bob"}, Main.cboName.Items.Cast(Of String))

        ' Renaming replaces the item in place and keeps the fields stored under it, so Annie,
        ' typed for Ann, is still shown for Anna.
        Rename(Main, Main.btnNameRename, "Anna")
        Assert.Equal({"Anna", "Bob"}, Main.cboName.Items.Cast(Of String))
        Assert.Equal("Anna", Main.cboName.Text)
        Assert.Equal("Annie", Main.txtField1.Text)

        Main.cboName.Text = "Bob"
        ' Deleting the name shown removes only that item and leaves the combo text empty.
        Main.btnNameDelete.PerformClick()
        Assert.Equal({"Anna"}, Main.cboName.Items.Cast(Of String))
        Assert.Equal("", Main.cboName.Text)
    End Sub

    <Fact>
    Public Sub AliasesAreAddedRefusedTwiceRenamedAndRemovedUnderTheirName()
        Dim Main = Start()
        Main.cboName.Text = "Ann"
        Main.btnNameAdd.PerformClick()
        Main.cboAlias.Text = "Nan"
        Main.btnAliasAdd.PerformClick()
        Main.cboAlias.Text = "Annie"
        Main.mnuAddAlias.PerformClick()
        Main.cboAlias.Text = "Nan"
        ' The duplicate check runs against Ann's own aliases, which already hold Nan.
        Assert.Equal("That alias already exists under this name.", Message("Error!", AddressOf Main.btnAliasAdd.PerformClick))
        Assert.Equal({"Nan", "Annie"}, Main.cboAlias.Items.Cast(Of String))

        Main.cboAlias.Text = "Nan"
        Rename(Main, Main.btnAliasRename, "Nancy")
        Assert.Equal({"Nancy", "Annie"}, Main.cboAlias.Items.Cast(Of String))
        Main.cboAlias.Text = "Annie"
        Main.btnAliasDelete.PerformClick()
        Assert.Equal({"Nancy"}, Main.cboAlias.Items.Cast(Of String))

        ' Adding Bob shows an empty alias list, and choosing Ann again brings back only Nancy, so
        ' aliases live under their name rather than in one shared list.
        Main.cboName.Text = "Bob"
        Main.btnNameAdd.PerformClick()
        Assert.Empty(Main.cboAlias.Items)
        Main.cboName.Text = "Ann"
        Assert.Equal({"Nancy"}, Main.cboAlias.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub SetPictureShowsTheImageAndANameWithoutOneShowsNone()
        Dim Main = Start()
        Main.cboName.Text = "Ann"
        Main.btnNameAdd.PerformClick()
        Dim Picture = IO.Path.Combine(Folder, "Blank.jpg")
        ' Choose arms the answer for the open dialog before the menu click shows it.
        Choose(Main.OpenFileDialogPics, Picture)
        Main.mnuSetPicture.PerformClick()
        Assert.Equal(Picture, Main.txtPicture.Text)
        Assert.True(Main.picPicture.Visible)

        ' A name added without a picture clears the path and hides the picture box; going back to
        ' Ann by index restores both.
        Main.cboName.Text = "Bob"
        Main.btnNameAdd.PerformClick()
        Assert.Equal("", Main.txtPicture.Text)
        Assert.False(Main.picPicture.Visible)
        Main.cboName.SelectedIndex = 0
        Assert.Equal(Picture, Main.txtPicture.Text)
        Assert.True(Main.picPicture.Visible)
    End Sub

    <Fact>
    Public Sub EachNameKeepsTheFieldValuesTypedUnderIt()
        Dim Main = Start()
        Main.cboName.Text = "Ann"
        Main.btnNameAdd.PerformClick()
        Main.txtField1.Text = "Annie"
        Main.txtField8.Text = "Likes tea"
        ' Switching names keeps the values typed so far under the old name and loads the new
        ' name's values, which are empty for a fresh name.
        Main.cboName.Text = "Bob"
        Main.btnNameAdd.PerformClick()
        Assert.Equal("", Main.txtField1.Text)
        Main.txtField1.Text = "Bobby"

        Main.cboName.SelectedIndex = 0
        Assert.Equal("Annie", Main.txtField1.Text)
        Assert.Equal("Likes tea", Main.txtField8.Text)
        Main.cboName.SelectedIndex = 1
        Assert.Equal("Bobby", Main.txtField1.Text)
        Assert.Equal("", Main.txtField8.Text)
    End Sub

    <Fact>
    Public Sub NameCommandsNeedANameAndAliasCommandsAnAliasToo()
        Dim Main = Start()
        ' Search works with no name at all, while add and set-picture wait for name text.
        Assert.True(Main.mnuSearch.Enabled)
        Assert.False(Main.btnNameAdd.Enabled)
        Assert.False(Main.mnuSetPicture.Enabled)
        Main.cboName.Text = "Ann"
        Assert.True(Main.btnNameAdd.Enabled)
        Assert.True(Main.mnuRenameName.Enabled)
        Assert.True(Main.btnSetPic.Enabled)
        Assert.False(Main.mnuAddAlias.Enabled)
        ' Alias commands need text in both boxes; clearing the name disables the name commands and
        ' the alias commands again, even with alias text left.
        Main.cboAlias.Text = "Nan"
        Assert.True(Main.mnuAddAlias.Enabled)
        Assert.True(Main.btnAliasDelete.Enabled)
        Main.cboName.Text = ""
        Assert.False(Main.mnuRemoveName.Enabled)
        Assert.False(Main.btnAliasRename.Enabled)

        ' The cut key in a field is left to the field: no menu's shortcut ends the program.
        Dim Cut = Windows.Forms.Message.Create(Main.txtField1.Handle, &H100, CType(Keys.X, IntPtr), IntPtr.Zero)
        ' ProcessCmdKey is protected, so reflection calls it on the text box with a key-down of
        ' Ctrl+X; False means no form or menu shortcut took the key, leaving the cut to the text
        ' box.
        Assert.False(CBool(GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.txtField1, {Cut, Keys.Control Or Keys.X})))
    End Sub
End Class
