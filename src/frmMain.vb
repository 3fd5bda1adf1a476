' Keeps a list of up to 500 names in parallel fixed arrays and lets the user edit, save, export,
' search and print it. Each name has eight labelled field values, up to 200 aliases and a picture
' path. A slot index ties the arrays together: index k in Names, Aliases, PicturePath and
' FieldValue is one entry, and an empty name marks a free slot. Handlers find a slot by scanning
' Names for cboName.Text, change the arrays, then call the Update methods to redraw and
' MenuOptions to enable controls, and set Changes. Dialog forms exchange values through Alias.dat,
' which is written before ShowDialog and read back after it.
Partial Public Class frmMain
    ''' <summary>
    ''' Highest slot index. The arrays below are declared with this bound, so indexes 0 to 500
    ''' exist, and the loops use 1 to 500.
    ''' </summary>
    Const ListSize As Integer = 500
    Dim ListName As String
    ''' <summary>
    ''' An empty string marks a free slot. Add reuses it, and save, print, export and the name combo
    ''' skip it.
    ''' </summary>
    Dim Names(ListSize) As String
    ''' <summary>
    ''' One row per slot and alias columns 1 to 200. An empty cell is a free alias position, filled
    ''' first-free by btnAliasAdd_Click.
    ''' </summary>
    Dim Aliases(ListSize, 200) As String
    Dim PicturePath(ListSize) As String
    ''' <summary>
    ''' Captions of the eight fields, indexes 1 to 8, shared by every entry and saved in the list
    ''' header.
    ''' </summary>
    Dim FieldName(8) As String
    ''' <summary>
    ''' Row per slot, column 1 to 8 matching FieldName. Row 0 receives edits made while the name box
    ''' holds no stored name.
    ''' </summary>
    Dim FieldValue(ListSize, 8) As String
    ''' <summary>
    ''' These four hold indexes into the ColorChange table, 0 to 19, rather than colours, so they
    ''' can be written to and read from the list file as numbers.
    ''' </summary>
    Dim BackgroundColor As Integer
    Dim LabelColor As Integer
    Dim TextColor As Integer
    Dim TextboxColor As Integer
    ''' <summary>
    ''' Index 0 is unused. Load fills 1 to 8 with the field text boxes so loops can reach them by
    ''' number.
    ''' </summary>
    Dim Fields(8) As TextBox
    ''' <summary>
    ''' Labels 1 to 8 are the field captions and 9 to 12 the list, name, alias and picture captions.
    ''' The colour loops cover 1 to 12; renaming fields touches only 1 to 8.
    ''' </summary>
    Dim Labels(12) As Label
    ''' <summary>
    ''' These loop counters are shared by every method of the form. A handler fired from inside
    ''' another method's loop reuses the counter and leaves it at its own end value; STOPPER exists
    ''' for this case.
    ''' </summary>
    Dim Looper As Integer
    Dim Looper2 As Integer
    ''' <summary>
    ''' Scratch slot results reused by many handlers; no method relies on a value left by another
    ''' call.
    ''' </summary>
    Dim Slot As Integer
    Dim MatchSlot As Integer
    Dim NameSlot As Integer
    ''' <summary>
    ''' Reused for every file this form opens. File number 1 is used for all of them, so each open
    ''' is closed before the next one.
    ''' </summary>
    Dim FileName As String
    ''' <summary>
    ''' Set to 1 by UpdateFields while it fills the text boxes, so the txtField handlers ignore
    ''' changes made by code and only record typing.
    ''' </summary>
    Dim STOPPER As Integer = 0
    ''' <summary>
    ''' Set by edits, cleared by New, Open and both saves. Exit and closing the form ask to save
    ''' only when it is True.
    ''' </summary>
    Dim Changes As Boolean = False
    ''' <summary>
    ''' Next slot that PrintPage will print, and the current page number. Print and preview reset
    ''' both to 1 before each run.
    ''' </summary>
    Private intName As Integer
    Private intPage As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler Me.Load, AddressOf frmMain_Load
        ' mnuOpen_Click and frmMain_Load have no Handles clause, so these two lines are what
        ' connect them to their events.
        AddHandler mnuOpen.Click, AddressOf mnuOpen_Click
    End Sub

    ''' <summary>
    ''' Fills the control arrays, then opens the default list named in Default.dat. A missing
    ''' file, an empty name or a list that can't be read gives a blank list instead.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Temp As String
        ' The control arrays must be filled before OpenList runs, because ShowList loops over
        ' Fields and Labels and would meet Nothing otherwise.
        Fields(1) = txtField1
        Fields(2) = txtField2
        Fields(3) = txtField3
        Fields(4) = txtField4
        Fields(5) = txtField5
        Fields(6) = txtField6
        Fields(7) = txtField7
        Fields(8) = txtField8
        Labels(1) = lblField1
        Labels(2) = lblField2
        Labels(3) = lblField3
        Labels(4) = lblField4
        Labels(5) = lblField5
        Labels(6) = lblField6
        Labels(7) = lblField7
        Labels(8) = lblField8
        Labels(9) = lblList
        Labels(10) = lblName
        Labels(11) = lblAlias
        Labels(12) = lblPicture
        Try
            FileName = "Default.dat"
            ' Default.dat holds one quoted value, the path written by mnuDefaultList_Click. A
            ' relative path is taken against the working directory.
            FileOpen(1, FileName, OpenMode.Input)
            Input(1, Temp)
            FileClose(1)
            OpenList(Temp)
        Catch
            ' Closes file 1 if the failure left it open, either here or inside ReadList, which
            ' uses the same file number.
            FileClose(1)
            Call mnuNew_Click(sender, e)
        End Try
    End Sub

    Private Sub btnNameAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNameAdd.Click
        ' Adding is refused if any slot already holds the typed name. With an empty name box every
        ' free slot matches, so the duplicate message would show; MenuOptions disables the button
        ' in that case.
        MatchSlot = 0
        For Looper = 1 To ListSize
            ' Scans every slot; MatchSlot ends as the last match, or 0 if there is none.
            If Names(Looper) = cboName.Text Then MatchSlot = Looper
        Next
        If MatchSlot = 0 Then
            Slot = 0
            For Looper = 1 To ListSize
                ' "And Slot = 0" keeps the first free slot. When all 500 slots are taken, Slot
                ' stays 0 and nothing is added, with no message.
                If Names(Looper) = "" And Slot = 0 Then Slot = Looper
            Next
            If Slot > 0 Then
                ' The name goes into the slot before UpdateName, so the rebuilt combo list
                ' contains it and the combo text is set to it.
                Names(Slot) = cboName.Text
                ' Clears whatever the reused slot last held, so the new entry starts with blank
                ' fields, no aliases and no picture.
                For Looper = 1 To 8
                    FieldValue(Slot, Looper) = ""
                Next
                For Looper = 1 To 200
                    Aliases(Slot, Looper) = ""
                Next
                PicturePath(Slot) = ""
                UpdateName(Slot)
                UpdateFields(Slot)
                UpdatePicture(Slot)
                UpdateAlias(Slot)
                Call MenuOptions()
                Changes = True
            End If
        Else
            MessageBox.Show("That name already exists in the list.", "Error!", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub btnNameDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNameDelete.Click
        ' Takes the first slot holding the typed name; if none matches, nothing changes and no
        ' message shows.
        Slot = 0
        For Looper = 1 To ListSize
            If Names(Looper) = cboName.Text And Slot = 0 Then Slot = Looper
        Next
        If Slot > 0 Then
            ' Emptying the name frees the slot; the other arrays are cleared too, so a later add
            ' into this slot starts blank.
            Names(Slot) = ""
            For Looper = 1 To 8
                FieldValue(Slot, Looper) = ""
            Next
            For Looper = 1 To 200
                Aliases(Slot, Looper) = ""
            Next
            PicturePath(Slot) = ""
            ' Reset to 0 so the four Update calls blank the display and the combo text rather than
            ' showing the cleared slot.
            Slot = 0
            UpdateName(Slot)
            UpdateFields(Slot)
            UpdatePicture(Slot)
            UpdateAlias(Slot)
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub btnNameRename_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNameRename.Click
        Dim Changer As New frmRename
        Dim NewName As String
        Dim OldName As String
        ' Alias.dat carries the current name to frmRename, and after the dialog closes whatever
        ' the file holds is read as the new name. If the file is left unchanged, NewName equals
        ' OldName and the same name is written back.
        FileName = "Alias.dat"
        NewName = cboName.Text
        ' Both start as the current name; NewName is then overwritten by the value read back.
        OldName = cboName.Text
        FileOpen(1, FileName, OpenMode.Output)
        Write(1, NewName)
        FileClose(1)
        Changer.ShowDialog()
        FileOpen(1, FileName, OpenMode.Input)
        Input(1, NewName)
        FileClose(1)
        ' A new name that another entry already has is refused, as btnNameAdd_Click refuses it.
        For Looper = 1 To ListSize
            ' Names(Looper) <> "" keeps free slots from counting as a clash, and NewName <>
            ' OldName lets the unchanged name through, since it always matches its own slot.
            If Names(Looper) = NewName And Names(Looper) <> "" And NewName <> OldName Then
                MessageBox.Show("That name already exists in the list.", "Error!", MessageBoxButtons.OK)
                Exit Sub
            End If
        Next
        Slot = 0
        For Looper = 1 To ListSize
            ' Only the first slot with the old name is renamed; And Slot = 0 stops later matches.
            If Names(Looper) = OldName And Slot = 0 Then
                Slot = Looper
                Names(Looper) = NewName
            End If
        Next
        ' Set once the slot holds the new name, so that cboName_TextChanged finds it and shows its
        ' fields, picture and aliases.
        cboName.Text = NewName
        ' If the old name was not found, Slot stays 0 and UpdateName blanks the combo, replacing
        ' the text set above.
        UpdateName(Slot)
        Changes = True
    End Sub

    Private Sub mnuAddName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAddName.Click
        Call btnNameAdd_Click(sender, e)
    End Sub

    Private Sub mnuRemoveName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoveName.Click
        Call btnNameDelete_Click(sender, e)
    End Sub

    Private Sub mnuRenameName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRenameName.Click
        Call btnNameRename_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Rebuilds the combo items from the non-empty slots in slot order, then selects slot Temp, or
    ''' blanks the text when Temp is 0. It also refreshes txtList, which MenuOptions tests.
    ''' </summary>
    Public Sub UpdateName(ByVal Temp As Integer)
        txtList.Text = ListName
        cboName.Items.Clear()
        For Looper = 1 To ListSize
            If Names(Looper) <> "" Then cboName.Items.Add(Names(Looper))
        Next
        If Temp > 0 Then
            cboName.Text = Names(Temp)
        Else
            cboName.Text = ""
        End If
    End Sub
    Public Sub UpdateFields(ByVal Temp As Integer)
        ' Without this guard, setting each box's text would run its TextChanged handler, whose For
        ' Looper = 1 To ListSize leaves Looper at 501 and ends this loop after the first field.
        STOPPER = 1
        If Temp > 0 Then
            For Looper = 1 To 8
                Fields(Looper).Text = FieldValue(Temp, Looper)
            Next
        Else
            For Looper = 1 To 8
                Fields(Looper).Text = ""
            Next
        End If
        ' Captions are refreshed here too, so a new or opened list shows its own field names.
        lblField1.Text = FieldName(1)
        lblField2.Text = FieldName(2)
        lblField3.Text = FieldName(3)
        lblField4.Text = FieldName(4)
        lblField5.Text = FieldName(5)
        lblField6.Text = FieldName(6)
        lblField7.Text = FieldName(7)
        lblField8.Text = FieldName(8)
        STOPPER = 0
    End Sub

    Public Sub UpdatePicture(ByVal Temp As Integer)
        ' The image shown so far is released, since Image.FromFile keeps its file open.
        If picPicture.Image IsNot Nothing Then picPicture.Image.Dispose()
        If Temp > 0 Then
            txtPicture.Text = PicturePath(Temp)
            Try
                picPicture.Image = Image.FromFile(PicturePath(Temp))
                picPicture.Visible = True
            Catch
                ' A missing or unreadable picture path falls back to Blank.jpg and hides the box;
                ' if Blank.jpg can't be loaded either, that exception leaves this method.
                picPicture.Image = Image.FromFile("Blank.jpg")
                picPicture.Visible = False
            End Try
        Else
            txtPicture.Text = ""
            picPicture.Image = Image.FromFile("Blank.jpg")
            picPicture.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Lists the slot's non-empty aliases in column order and clears the alias text. Slot 0 gives
    ''' an empty list.
    ''' </summary>
    Public Sub UpdateAlias(ByVal Temp As Integer)
        cboAlias.Items.Clear()
        cboAlias.Text = ""
        If Temp > 0 Then
            For Looper = 1 To 200
                If Aliases(Temp, Looper) <> "" Then cboAlias.Items.Add(Aliases(Temp, Looper))
            Next
        End If
    End Sub
    Private Sub btnAliasAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAliasAdd.Click
        ' Uses the last slot holding the typed name, and 0 when there is none; row 0 is then
        ' scanned below.
        NameSlot = 0
        For Looper = 1 To ListSize
            If Names(Looper) = cboName.Text Then NameSlot = Looper
        Next
        MatchSlot = 0
        ' A matching alias under the same name is refused. The same alias under a different name
        ' is allowed, since only this row is checked.
        For Looper = 1 To 200
            If Aliases(NameSlot, Looper) = cboAlias.Text Then MatchSlot = Looper
        Next
        If MatchSlot = 0 Then
            Slot = 0
            For Looper = 1 To 200
                ' First free column wins. When all 200 columns hold aliases Slot stays 0 and the
                ' alias is silently not added.
                If Aliases(NameSlot, Looper) = "" And Slot = 0 Then Slot = Looper
            Next
            ' NameSlot is 0 when the name box holds no stored name, and slot 0 is never shown or
            ' saved, so nothing is added then.
            If Slot > 0 And NameSlot > 0 Then
                Aliases(NameSlot, Slot) = cboAlias.Text
                UpdateAlias(NameSlot)
                Call MenuOptions()
                Changes = True
            End If
        Else
            MessageBox.Show("That alias already exists under this name.", "Error!", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub btnAliasDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAliasDelete.Click
        NameSlot = 0
        For Looper = 1 To ListSize
            If Names(Looper) = cboName.Text Then NameSlot = Looper
        Next
        ' Deletes the first column holding the alias text. Other entries with the same text in the
        ' row stay, and the freed column is reused by the next add.
        Slot = 0
        For Looper = 1 To 200
            If Aliases(NameSlot, Looper) = cboAlias.Text And Slot = 0 Then Slot = Looper
        Next
        If Slot > 0 Then
            Aliases(NameSlot, Slot) = ""
            UpdateAlias(NameSlot)
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub btnAliasRename_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAliasRename.Click
        Dim Changer As New frmRename
        Dim NewAlias As String
        Dim OldAlias As String
        NameSlot = 0
        For Looper = 1 To ListSize
            If Names(Looper) = cboName.Text Then NameSlot = Looper
        Next
        ' Same Alias.dat exchange as btnNameRename_Click, carrying the current alias to frmRename
        ' and reading the result back.
        FileName = "Alias.dat"
        NewAlias = cboAlias.Text
        OldAlias = cboAlias.Text
        FileOpen(1, FileName, OpenMode.Output)
        Write(1, NewAlias)
        FileClose(1)
        Changer.ShowDialog()
        FileOpen(1, FileName, OpenMode.Input)
        Input(1, NewAlias)
        FileClose(1)
        ' Only the first column holding the old alias is replaced; if none holds it, nothing in
        ' the row changes.
        Slot = 0
        For Looper = 1 To 200
            If Aliases(NameSlot, Looper) = OldAlias And Slot = 0 Then
                Slot = Looper
                Aliases(NameSlot, Looper) = NewAlias
            End If
        Next
        UpdateAlias(NameSlot)
        ' Set after UpdateAlias, because UpdateAlias clears the alias text.
        cboAlias.Text = NewAlias
        Changes = True
    End Sub

    Private Sub mnuAddAlias_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAddAlias.Click
        Call btnAliasAdd_Click(sender, e)
    End Sub

    Private Sub mnuRemoveAlias_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoveAlias.Click
        Call btnAliasDelete_Click(sender, e)
    End Sub

    Private Sub mnuRenameAlias_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRenameAlias.Click
        Call btnAliasRename_Click(sender, e)
    End Sub

    Private Sub btnSetPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetPic.Click
        Dim Results As DialogResult
        NameSlot = 0
        For Looper = 1 To ListSize
            If Names(Looper) = cboName.Text Then NameSlot = Looper
        Next
        ' A picture can be set only for a name already stored in a slot.
        If NameSlot > 0 Then
            Results = OpenFileDialogPics.ShowDialog
            ' Any result other than Cancel is taken as a chosen file.
            If Results <> DialogResult.Cancel Then
                txtPicture.Text = OpenFileDialogPics.FileName
                PicturePath(NameSlot) = txtPicture.Text
                ' UpdatePicture disposes the image shown so far before loading the new path, so
                ' the previous file is released.
                UpdatePicture(NameSlot)
                Changes = True
            End If
        End If
    End Sub

    Private Sub mnuSetPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSetPicture.Click
        Call btnSetPic_Click(sender, e)
    End Sub

    Private Sub txtField1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField1.TextChanged
        ' Runs only for typing, as UpdateFields sets STOPPER while it fills the boxes. The
        ' txtField2 to txtField8 handlers below follow the same steps for their own field numbers.
        If STOPPER = 0 Then
            NameSlot = 0
            For Looper = 1 To ListSize
                If Names(Looper) = cboName.Text Then NameSlot = Looper
            Next
            ' When the name box holds text that is in no slot, NameSlot is 0 and the value lands
            ' in row 0, which is never shown, saved or printed. For example, typing an age before
            ' pressing Add keeps it out of the list.
            FieldValue(NameSlot, 1) = txtField1.Text
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub txtField2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField2.TextChanged
        If STOPPER = 0 Then
            NameSlot = 0
            For Looper = 1 To ListSize
                If Names(Looper) = cboName.Text Then NameSlot = Looper
            Next
            FieldValue(NameSlot, 2) = txtField2.Text
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub txtField3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField3.TextChanged
        If STOPPER = 0 Then
            NameSlot = 0
            For Looper = 1 To ListSize
                If Names(Looper) = cboName.Text Then NameSlot = Looper
            Next
            FieldValue(NameSlot, 3) = txtField3.Text
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub txtField4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField4.TextChanged
        If STOPPER = 0 Then
            NameSlot = 0
            For Looper = 1 To ListSize
                If Names(Looper) = cboName.Text Then NameSlot = Looper
            Next
            FieldValue(NameSlot, 4) = txtField4.Text
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub txtField5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField5.TextChanged
        If STOPPER = 0 Then
            NameSlot = 0
            For Looper = 1 To ListSize
                If Names(Looper) = cboName.Text Then NameSlot = Looper
            Next
            FieldValue(NameSlot, 5) = txtField5.Text
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub txtField6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField6.TextChanged
        If STOPPER = 0 Then
            NameSlot = 0
            For Looper = 1 To ListSize
                If Names(Looper) = cboName.Text Then NameSlot = Looper
            Next
            FieldValue(NameSlot, 6) = txtField6.Text
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub txtField7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField7.TextChanged
        If STOPPER = 0 Then
            NameSlot = 0
            For Looper = 1 To ListSize
                If Names(Looper) = cboName.Text Then NameSlot = Looper
            Next
            FieldValue(NameSlot, 7) = txtField7.Text
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub txtField8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField8.TextChanged
        If STOPPER = 0 Then
            NameSlot = 0
            For Looper = 1 To ListSize
                If Names(Looper) = cboName.Text Then NameSlot = Looper
            Next
            FieldValue(NameSlot, 8) = txtField8.Text
            Call MenuOptions()
            Changes = True
        End If
    End Sub

    Private Sub mnuBackgroundColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuBackgroundColor.Click
        Dim NewColor As New frmColor

        ' frmColor is modal. Afterwards Alias.dat is read as one integer colour index, so the file
        ' must then hold a number, and Input throws otherwise.
        NewColor.ShowDialog()
        FileName = "Alias.dat"
        FileOpen(1, FileName, OpenMode.Input)
        Dim inp As Integer
        Input(1, inp)
        FileClose(1)
        BackColor = ColorChange(inp)
        ' Storing the index as well as applying the colour lets Save write it and ShowList reapply
        ' it when the list is reopened.
        BackgroundColor = inp
        Changes = True
    End Sub

    Private Sub mnuLabelColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLabelColor.Click
        Dim NewColor As New frmColor
        NewColor.ShowDialog()
        FileName = "Alias.dat"
        FileOpen(1, FileName, OpenMode.Input)
        Dim inp As Integer
        Input(1, inp)
        FileClose(1)
        ' Covers all twelve captions, the field labels and the list, name, alias and picture
        ' labels alike.
        For Looper = 1 To 12
            Labels(Looper).BackColor = ColorChange(inp)
        Next
        LabelColor = inp
        Changes = True
    End Sub

    Private Sub mnuTextColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTextColor.Click
        Dim NewColor As New frmColor
        NewColor.ShowDialog()
        FileName = "Alias.dat"
        FileOpen(1, FileName, OpenMode.Input)
        Dim inp As Integer
        Input(1, inp)
        FileClose(1)
        For Looper = 1 To 12
            Labels(Looper).ForeColor = ColorChange(inp)
        Next
        For Looper = 1 To 8
            Fields(Looper).ForeColor = ColorChange(inp)
        Next
        ' Text colour also reaches the combos and buttons, the same set of controls ShowList
        ' colours from TextColor.
        txtList.ForeColor = ColorChange(inp)
        txtPicture.ForeColor = ColorChange(inp)
        cboName.ForeColor = ColorChange(inp)
        cboAlias.ForeColor = ColorChange(inp)
        btnNameAdd.ForeColor = ColorChange(inp)
        btnNameDelete.ForeColor = ColorChange(inp)
        btnNameRename.ForeColor = ColorChange(inp)
        btnAliasAdd.ForeColor = ColorChange(inp)
        btnAliasDelete.ForeColor = ColorChange(inp)
        btnAliasRename.ForeColor = ColorChange(inp)
        btnSetPic.ForeColor = ColorChange(inp)
        TextColor = inp
        Changes = True
    End Sub

    ''' <summary>
    ''' Sets the background of the eight field boxes, the list and picture boxes and both combos,
    ''' the same set ShowList colours from TextboxColor.
    ''' </summary>
    Private Sub mnuTextboxColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTextboxColor.Click
        Dim NewColor As New frmColor
        NewColor.ShowDialog()
        FileName = "Alias.dat"
        FileOpen(1, FileName, OpenMode.Input)
        Dim inp As Integer
        Input(1, inp)
        FileClose(1)
        For Looper = 1 To 8
            Fields(Looper).BackColor = ColorChange(inp)
        Next
        txtList.BackColor = ColorChange(inp)
        txtPicture.BackColor = ColorChange(inp)
        cboName.BackColor = ColorChange(inp)
        cboAlias.BackColor = ColorChange(inp)
        TextboxColor = inp
        Changes = True
    End Sub

    ''' <summary>
    ''' Maps an index 0 to 19 to a fixed colour, for example 19 to White and 1 to LightGray. Any
    ''' other number matches no line and returns the structure's default value, Color.Empty.
    ''' </summary>
    Public Function ColorChange(ByVal TempInt As Integer) As System.Drawing.Color
        Dim TempColor As Color
        If TempInt = 0 Then TempColor = Color.Black
        If TempInt = 1 Then TempColor = Color.LightGray
        If TempInt = 2 Then TempColor = Color.DarkViolet
        If TempInt = 3 Then TempColor = Color.Violet
        If TempInt = 4 Then TempColor = Color.BlueViolet
        If TempInt = 5 Then TempColor = Color.Cyan
        If TempInt = 6 Then TempColor = Color.Blue
        If TempInt = 7 Then TempColor = Color.DarkBlue
        If TempInt = 8 Then TempColor = Color.DarkGreen
        If TempInt = 9 Then TempColor = Color.Green
        If TempInt = 10 Then TempColor = Color.GreenYellow
        If TempInt = 11 Then TempColor = Color.Yellow
        If TempInt = 12 Then TempColor = Color.Gold
        If TempInt = 13 Then TempColor = Color.Orange
        If TempInt = 14 Then TempColor = Color.DarkOrange
        If TempInt = 15 Then TempColor = Color.Brown
        If TempInt = 16 Then TempColor = Color.Pink
        If TempInt = 17 Then TempColor = Color.Red
        If TempInt = 18 Then TempColor = Color.DarkRed
        If TempInt = 19 Then TempColor = Color.White
        Return TempColor
    End Function
    ''' <summary>
    ''' Writes the eight current captions to Alias.dat for frmModify, then reads eight values back.
    ''' The file must then hold eight values or Input throws partway through.
    ''' </summary>
    Private Sub mnuModifyFields_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuModifyFields.Click
        Dim FieldChanger As New frmModify
        FileName = "Alias.dat"
        FileOpen(1, FileName, OpenMode.Output)
        For Looper = 1 To 8
            Write(1, FieldName(Looper))
        Next
        FileClose(1)
        FieldChanger.ShowDialog()
        FileOpen(1, FileName, OpenMode.Input)
        For Looper = 1 To 8
            Input(1, FieldName(Looper))
        Next
        FileClose(1)
        ' Only labels 1 to 8 are field captions, so the other four labels keep their text.
        For Looper = 1 To 8
            Labels(Looper).Text = FieldName(Looper)
        Next
        Changes = True
    End Sub

    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        ' This default name shows in txtList through UpdateName, so MenuOptions enables saving and
        ' editing on a new list.
        ListName = "NewList.lst"
        ' Clears slots 1 to 500 in every array; row 0, which the display and saving skip, is left
        ' as it was.
        For Looper = 1 To ListSize
            Names(Looper) = ""
            For Looper2 = 1 To 200
                Aliases(Looper, Looper2) = ""
            Next
            PicturePath(Looper) = ""
            For Looper2 = 1 To 8
                FieldValue(Looper, Looper2) = ""
            Next
        Next
        FieldName(1) = "Nickname"
        FieldName(2) = "Age"
        FieldName(3) = "Location"
        FieldName(4) = "Phone #"
        FieldName(5) = "Email"
        FieldName(6) = "Messenger"
        FieldName(7) = "Comments"
        FieldName(8) = "Other"
        ' Through the ColorChange table: white background, light grey labels, black text and white
        ' text boxes.
        BackgroundColor = 19
        LabelColor = 1
        TextColor = 0
        TextboxColor = 19
        Call ShowList()
        ' Cleared last, after ShowList, so a new or freshly opened list counts as unchanged.
        Changes = False
    End Sub

    ''' <summary>
    ''' Applies the four colour indices to the controls and refreshes the display and the menus.
    ''' </summary>
    Private Sub ShowList()
        ' Colours are applied from the stored indexes, so ShowList follows both mnuNew_Click and
        ' ReadList.
        BackColor = ColorChange(BackgroundColor)
        For Looper = 1 To 12
            Labels(Looper).BackColor = ColorChange(LabelColor)
        Next
        For Looper = 1 To 12
            Labels(Looper).ForeColor = ColorChange(TextColor)
        Next
        For Looper = 1 To 8
            Fields(Looper).ForeColor = ColorChange(TextColor)
        Next
        txtList.ForeColor = ColorChange(TextColor)
        txtPicture.ForeColor = ColorChange(TextColor)
        cboName.ForeColor = ColorChange(TextColor)
        cboAlias.ForeColor = ColorChange(TextColor)
        btnNameAdd.ForeColor = ColorChange(TextColor)
        btnNameDelete.ForeColor = ColorChange(TextColor)
        btnNameRename.ForeColor = ColorChange(TextColor)
        btnAliasAdd.ForeColor = ColorChange(TextColor)
        btnAliasDelete.ForeColor = ColorChange(TextColor)
        btnAliasRename.ForeColor = ColorChange(TextColor)
        btnSetPic.ForeColor = ColorChange(TextColor)
        For Looper = 1 To 8
            Fields(Looper).BackColor = ColorChange(TextboxColor)
        Next
        txtList.BackColor = ColorChange(TextboxColor)
        txtPicture.BackColor = ColorChange(TextboxColor)
        cboName.BackColor = ColorChange(TextboxColor)
        cboAlias.BackColor = ColorChange(TextboxColor)
        ' Shows the list with no name selected, so fields, picture and aliases start blank.
        UpdateName(0)
        UpdateFields(0)
        UpdatePicture(0)
        UpdateAlias(0)
        Call MenuOptions()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Results As DialogResult
        Results = OpenFileDialog.ShowDialog
        ' Any result other than Cancel opens the chosen file. A read error from OpenList is not
        ' caught here.
        If Results <> DialogResult.Cancel Then
            OpenList(OpenFileDialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Replaces the list with the one in the file: mnuNew clears the old one, ReadList fills the
    ''' arrays and ShowList displays it. Changes stays False, as mnuNew leaves it.
    ''' </summary>
    Public Sub OpenList(ByVal Temp As String)
        ' ReadList fills only as many slots as the file holds records and does not clear the rest,
        ' so clearing first keeps old entries from surviving past them.
        Call mnuNew_Click(Me, EventArgs.Empty)
        ReadList(Temp, ListName, FieldName, BackgroundColor, LabelColor, TextColor, TextboxColor, Names, Aliases, PicturePath, FieldValue)
        Call ShowList()
    End Sub

    ''' <summary>
    ''' Reads a list in the layout that mnuSave_Click writes, one record per name into slots 1, 2
    ''' and so on until end of file. frmSearch reads its own copy of the list through this too.
    ''' </summary>
    Public Shared Sub ReadList(ByVal Temp As String, ByRef ListName As String, ByVal FieldName() As String, ByRef BackgroundColor As Integer, ByRef LabelColor As Integer, ByRef TextColor As Integer, ByRef TextboxColor As Integer, ByVal Names() As String, ByVal Aliases(,) As String, ByVal PicturePath() As String, ByVal FieldValue(,) As String)
        ' Local counters, because a Shared method can't use the form's own Looper and Slot. Arrays
        ' passed ByVal still share their elements with the caller, so the reads fill the form's
        ' arrays.
        Dim Slot As Integer = 0
        Dim Looper As Integer
        FileOpen(1, Temp, OpenMode.Input)
        Input(1, ListName)
        For Looper = 1 To 8
            Input(1, FieldName(Looper))
        Next
        Input(1, BackgroundColor)
        Input(1, LabelColor)
        Input(1, TextColor)
        Input(1, TextboxColor)
        ' EOF is tested before each record, so the file must end after a whole record of 210
        ' values: the name, 200 aliases, the picture path and 8 field values.
        Do Until EOF(1)
            Slot = Slot + 1
            Input(1, Names(Slot))
            For Looper = 1 To 200
                Input(1, Aliases(Slot, Looper))
            Next
            Input(1, PicturePath(Slot))
            For Looper = 1 To 8
                Input(1, FieldValue(Slot, Looper))
            Next
        Loop
        FileClose(1)
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' The save prompt appears only when there are unsaved edits; End then stops the program
        ' whatever the answer.
        If Changes = True Then
            Dim WantIt As DialogResult = MessageBox.Show("Would you like to save your changes?", "Wait!", MessageBoxButtons.YesNo)
            If WantIt = DialogResult.Yes Then
                Call mnuSave_Click(sender, e)
            End If
        End If
        End
    End Sub

    ''' <summary>
    ''' Same prompt as mnuExit_Click when the window itself is closed.
    ''' </summary>
    Private Sub frmMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If Changes = True Then
            Dim WantIt As DialogResult = MessageBox.Show("Would you like to save your changes?", "Wait!", MessageBoxButtons.YesNo)
            If WantIt = DialogResult.Yes Then
                Call mnuSave_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        ' The file name comes from txtList, with .lst added if missing, so "Friends" is saved as
        ' "Friends.lst". ListName itself is written unchanged.
        FileName = txtList.Text
        If FileName.EndsWith(".lst") = False Then FileName = FileName & ".lst"
        FileOpen(1, FileName, OpenMode.Output)
        'Save name of list
        Write(1, ListName)
        'Save field names
        For Looper = 1 To 8
            Write(1, FieldName(Looper))
        Next
        'Save colors
        Write(1, BackgroundColor)
        Write(1, LabelColor)
        Write(1, TextColor)
        Write(1, TextboxColor)
        'Save everything
        For Looper = 1 To ListSize
            If Names(Looper) <> "" Then
                Write(1, Names(Looper))
                For Looper2 = 1 To 200
                    Write(1, Aliases(Looper, Looper2))
                Next
                Write(1, PicturePath(Looper))
                For Looper2 = 1 To 8
                    Write(1, FieldValue(Looper, Looper2))
                Next
            End If
        Next
        FileClose(1)
        MessageBox.Show("The list has been saved.", "Saving...", MessageBoxButtons.OK)
        Changes = False
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        Dim Results As DialogResult
        Results = SaveFileDialog.ShowDialog
        If Results <> DialogResult.Cancel Then
            FileName = SaveFileDialog.FileName
            ' Same .lst rule as mnuSave_Click, so "Work" is saved as "Work.lst".
            If FileName.EndsWith(".lst") = False Then FileName = FileName & ".lst"
            txtList.Text = FileName
            ' The chosen path becomes the list name as well, so the saved file records its own
            ' path and mnuDefaultList_Click later stores it.
            ListName = FileName
            ' The file layout written here is the same as in mnuSave_Click, so ReadList can read
            ' either one.
            FileOpen(1, FileName, OpenMode.Output)
            'Save name of list
            Write(1, ListName)
            'Save field names
            For Looper = 1 To 8
                Write(1, FieldName(Looper))
            Next
            'Save colors
            Write(1, BackgroundColor)
            Write(1, LabelColor)
            Write(1, TextColor)
            Write(1, TextboxColor)
            'Save everything
            For Looper = 1 To ListSize
                If Names(Looper) <> "" Then
                    Write(1, Names(Looper))
                    For Looper2 = 1 To 200
                        Write(1, Aliases(Looper, Looper2))
                    Next
                    Write(1, PicturePath(Looper))
                    For Looper2 = 1 To 8
                        Write(1, FieldValue(Looper, Looper2))
                    Next
                End If
            Next
            FileClose(1)
            MessageBox.Show("The list has been saved.", "Saving...", MessageBoxButtons.OK)
            Changes = False
        End If
    End Sub

    Private Sub mnuSaveAsText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSaveAsText.Click
        Dim Result As DialogResult
        Dim OutputTotal As String
        Dim OutputMini As String
        Result = SaveFileDialogText.ShowDialog
        If Result <> DialogResult.Cancel Then
            FileName = SaveFileDialogText.FileName
            ' Same rule with .txt, so "Work" is exported as "Work.txt".
            If FileName.EndsWith(".txt") = False Then FileName = FileName & ".txt"
            FileOpen(1, FileName, OpenMode.Output)
            OutputTotal = "List: " & ListName
            OutputTotal = OutputTotal & vbCrLf
            ' Each named slot becomes a Name line, eight caption and value lines, an aliases
            ' heading, alias lines and a blank line.
            For Looper = 1 To ListSize
                If Names(Looper) <> "" Then
                    OutputTotal = OutputTotal & "Name: " & Names(Looper)
                    OutputTotal = OutputTotal & vbCrLf
                    For Looper2 = 1 To 8
                        OutputTotal = OutputTotal & FieldName(Looper2) & ": " & FieldValue(Looper, Looper2)
                        OutputTotal = OutputTotal & vbCrLf
                    Next
                    OutputTotal = OutputTotal & "Alias':"
                    OutputTotal = OutputTotal & vbCrLf
                    ' Aliases are joined four columns per line, in 50 groups. A group with no
                    ' aliases adds no line. If only its second column holds one, say Bob, the line
                    ' reads ", Bob".
                    For Looper2 = 1 To 200 Step 4
                        OutputMini = ""
                        If Aliases(Looper, Looper2) <> "" Then OutputMini = Aliases(Looper, Looper2)
                        If Aliases(Looper, Looper2 + 1) <> "" Then OutputMini = OutputMini & ", " & Aliases(Looper, Looper2 + 1)
                        If Aliases(Looper, Looper2 + 2) <> "" Then OutputMini = OutputMini & ", " & Aliases(Looper, Looper2 + 2)
                        If Aliases(Looper, Looper2 + 3) <> "" Then OutputMini = OutputMini & ", " & Aliases(Looper, Looper2 + 3)
                        If OutputMini <> "" Then
                            OutputTotal = OutputTotal & OutputMini
                            OutputTotal = OutputTotal & vbCrLf
                        End If
                    Next
                    OutputTotal = OutputTotal & vbCrLf
                End If
            Next
            ' Write encloses a string in double quotes, so the whole text is one quoted value and
            ' the file starts and ends with a quote mark.
            Write(1, OutputTotal)
            FileClose(1)
            MessageBox.Show("The list has been saved as text.", "Saving...", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub mnuListSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuListSize.Click
        Dim NameCount As Integer = 0
        Dim AliasCount As Integer = 0
        ' Counts non-empty names and non-empty alias cells in slots 1 to 500. Deleting a name
        ' clears its aliases, so freed slots add nothing.
        For Looper = 1 To ListSize
            If Names(Looper) <> "" Then NameCount = NameCount + 1
            For Looper2 = 1 To 200
                If Aliases(Looper, Looper2) <> "" Then AliasCount = AliasCount + 1
            Next
        Next
        MessageBox.Show("This list contains " & NameCount & " names and " & AliasCount & " aliases.", "List Size", MessageBoxButtons.OK)
    End Sub

    Private Sub mnuSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.Click
        Dim SearchingForm As New frmSearch
        ' Only the list's name is passed through Alias.dat, not its contents. The search form is
        ' shown modeless, so this form stays usable while it is open.
        FileName = "Alias.dat"
        FileOpen(1, FileName, OpenMode.Output)
        Write(1, ListName)
        FileClose(1)
        SearchingForm.Show()
    End Sub

    Private Sub cboName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboName.TextChanged
        ' Fires for typing as well as for picking an item. Text that matches no slot gives 0 and
        ' blanks the fields, picture and aliases, so typing a new name clears the display before
        ' Add.
        NameSlot = 0
        For Looper = 1 To ListSize
            If Names(Looper) = cboName.Text Then NameSlot = Looper
        Next
        Call UpdateFields(NameSlot)
        Call UpdatePicture(NameSlot)
        Call UpdateAlias(NameSlot)
        Call MenuOptions()
    End Sub

    Private Sub cboAlias_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAlias.TextChanged
        ' Alias text only affects which alias commands are enabled.
        Call MenuOptions()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim About As New frmAbout
        About.ShowDialog()
    End Sub

    Private Sub mnuNotes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNotes.Click
        Dim Notes As New frmNotes
        Notes.ShowDialog()
    End Sub

    Public Sub MenuOptions()
        ' Three nested tests: a list name enables the list-wide commands, name text adds the name
        ' and picture commands, and alias text adds the alias commands. For example, list "a.lst",
        ' name "Ann" and no alias text enables the name commands but not the alias ones.
        If txtList.Text <> "" Then
            mnuSave.Enabled = True
            mnuSaveAs.Enabled = True
            mnuSaveAsText.Enabled = True
            mnuPrint.Enabled = True
            mnuPrintPreview.Enabled = True
            mnuBackgroundColor.Enabled = True
            mnuLabelColor.Enabled = True
            mnuTextColor.Enabled = True
            mnuTextboxColor.Enabled = True
            mnuModifyFields.Enabled = True
            mnuListSize.Enabled = True
            mnuSearch.Enabled = True
            ' Any non-empty name text enables these, stored or not; Add then refuses a stored
            ' name, and Delete and Rename do nothing for an unknown one.
            If cboName.Text <> "" Then
                mnuAddName.Enabled = True
                mnuRemoveName.Enabled = True
                mnuRenameName.Enabled = True
                btnNameAdd.Enabled = True
                btnNameDelete.Enabled = True
                btnNameRename.Enabled = True
                mnuSetPicture.Enabled = True
                btnSetPic.Enabled = True
                If cboAlias.Text <> "" Then
                    mnuAddAlias.Enabled = True
                    mnuRemoveAlias.Enabled = True
                    mnuRenameAlias.Enabled = True
                    btnAliasAdd.Enabled = True
                    btnAliasDelete.Enabled = True
                    btnAliasRename.Enabled = True
                Else
                    mnuAddAlias.Enabled = False
                    mnuRemoveAlias.Enabled = False
                    mnuRenameAlias.Enabled = False
                    btnAliasAdd.Enabled = False
                    btnAliasDelete.Enabled = False
                    btnAliasRename.Enabled = False
                End If
            Else
                mnuAddName.Enabled = False
                mnuRemoveName.Enabled = False
                mnuRenameName.Enabled = False
                mnuAddAlias.Enabled = False
                mnuRemoveAlias.Enabled = False
                mnuRenameAlias.Enabled = False
                btnNameAdd.Enabled = False
                btnNameDelete.Enabled = False
                btnNameRename.Enabled = False
                btnAliasAdd.Enabled = False
                btnAliasDelete.Enabled = False
                btnAliasRename.Enabled = False
                mnuSetPicture.Enabled = False
                btnSetPic.Enabled = False
            End If
        Else
            mnuSave.Enabled = False
            mnuSaveAs.Enabled = False
            mnuSaveAsText.Enabled = False
            mnuPrint.Enabled = False
            mnuPrintPreview.Enabled = False
            mnuAddName.Enabled = False
            mnuRemoveName.Enabled = False
            mnuRenameName.Enabled = False
            mnuAddAlias.Enabled = False
            mnuRemoveAlias.Enabled = False
            mnuRenameAlias.Enabled = False
            btnNameAdd.Enabled = False
            btnNameDelete.Enabled = False
            btnNameRename.Enabled = False
            btnAliasAdd.Enabled = False
            btnAliasDelete.Enabled = False
            btnAliasRename.Enabled = False
            mnuSetPicture.Enabled = False
            btnSetPic.Enabled = False
            mnuBackgroundColor.Enabled = False
            mnuLabelColor.Enabled = False
            mnuTextColor.Enabled = False
            mnuTextboxColor.Enabled = False
            mnuModifyFields.Enabled = False
            mnuListSize.Enabled = False
            mnuSearch.Enabled = False
        End If
    End Sub

    Private Sub mnuClearDefaultList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearDefaultList.Click
        FileName = "Default.dat"
        FileOpen(1, FileName, OpenMode.Output)
        ' Writes an empty value, so the next Load reads "", OpenList fails and the Catch starts a
        ' new list.
        Write(1, "")
        FileClose(1)
        MessageBox.Show("The default list has been cleared.", "Default List", MessageBoxButtons.OK)
    End Sub

    Private Sub mnuDefaultList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDefaultList.Click
        FileName = "Default.dat"
        FileOpen(1, FileName, OpenMode.Output)
        ' Stores ListName as it stands; after New that is the relative "NewList.lst", which the
        ' next Load looks for in the working directory.
        Write(1, ListName)
        FileClose(1)
        MessageBox.Show("The default list has been set to " & ListName & ".", "Default List", MessageBoxButtons.OK)
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        Dim DisplayHelp As New frmHelp
        DisplayHelp.Show()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        ' PrintPage advances intName as it prints, so both counters are reset before every print
        ' or preview run.
        intName = 1
        intPage = 1
        PrintDocument.Print()
    End Sub

    ''' <summary>
    ''' Each page covers four slots, intName to intName + 3, not four names. Empty slots use up the
    ''' page's share, so a page can show fewer names. intName advances once per slot, so the next
    ''' page starts after them, at the first slot that holds a name: slots 1 to 4 here, then 5 to 8.
    ''' </summary>
    Private Sub PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        Dim printFont As Font = New Font("Arial", 10)
        Dim printFont2 As Font = New Font("Arial", 10, FontStyle.Bold)
        Dim printFont3 As Font = New Font("Arial", 14, FontStyle.Bold)
        ' Two units of spacing are added to the font height to give each line its step.
        Dim lineHeight As Single = printFont.GetHeight + 2
        Dim xPos As Single = e.MarginBounds.Left
        Dim yPos As Single = e.MarginBounds.Top
        Dim strText As String
        Dim Temp As String

        ' Mono's printer graphics draws a unit as a point, not as the hundredth of an inch that
        ' MarginBounds and this layout use, and the fourth name ran off the page. Its preview is
        ' right as it is.
        If Type.GetType("Mono.Runtime") IsNot Nothing And Not PrintDocument.PrintController.IsPreview Then e.Graphics.Transform = New Drawing2D.Matrix(0.72, 0, 0, 0.72, 0, 0)

        ' Print the title
        strText = "Page " & intPage
        e.Graphics.DrawString(strText, printFont, Brushes.Black, xPos, yPos)
        yPos += lineHeight

        strText = "List: " & ListName
        e.Graphics.DrawString(strText, printFont3, Brushes.Black, xPos, yPos)
        yPos += lineHeight
        ' Print the names
        yPos += lineHeight
        ' A For loop's limits are evaluated once, so raising intName inside the loop does not
        ' change this range of four slots.
        For Looper = intName To intName + 3
            intName = intName + 1
            If Names(Looper) <> "" Then
                strText = "Name:"
                e.Graphics.DrawString(strText, printFont2, Brushes.Black, xPos, yPos)
                ' The values start at a fixed x of 230 page units, not measured from the margin,
                ' so a wide caption can overlap its value.
                xPos = 230
                strText = Names(Looper)
                e.Graphics.DrawString(strText, printFont2, Brushes.Black, xPos, yPos)
                yPos += lineHeight
                xPos = e.MarginBounds.Left
                ' Print the info
                For Looper2 = 1 To 8
                    strText = FieldName(Looper2) & ":"
                    e.Graphics.DrawString(strText, printFont2, Brushes.Black, xPos, yPos)
                    xPos = 230

                    strText = FieldValue(Looper, Looper2)
                    e.Graphics.DrawString(strText, printFont, Brushes.Black, xPos, yPos)
                    yPos += lineHeight
                    xPos = e.MarginBounds.Left
                Next
                ' Output alias's

                strText = "Alias:"
                e.Graphics.DrawString(strText, printFont2, Brushes.Black, xPos, yPos)
                yPos += lineHeight
                ' Aliases are printed five columns per line, 40 lines at most, and lines whose
                ' five columns are all empty are skipped.
                For Looper2 = 1 To 200 Step 5
                    Temp = ""
                    If Aliases(Looper, Looper2) <> "" Then Temp = Aliases(Looper, Looper2)
                    If Aliases(Looper, Looper2 + 1) <> "" Then Temp = Temp & ", " & Aliases(Looper, Looper2 + 1)
                    If Aliases(Looper, Looper2 + 2) <> "" Then Temp = Temp & ", " & Aliases(Looper, Looper2 + 2)
                    If Aliases(Looper, Looper2 + 3) <> "" Then Temp = Temp & ", " & Aliases(Looper, Looper2 + 3)
                    If Aliases(Looper, Looper2 + 4) <> "" Then Temp = Temp & ", " & Aliases(Looper, Looper2 + 4)
                    If Temp <> "" Then
                        strText = Temp
                        e.Graphics.DrawString(strText, printFont, Brushes.Black, xPos, yPos)
                        yPos += lineHeight
                    End If
                Next
                ' An extra line of space separates one name from the next.
                yPos += lineHeight
            End If
        Next
        Try
            ' Another page follows only if a later slot holds a name, and it starts at that slot,
            ' so a run of deleted names neither ends the job nor prints empty pages. A page that
            ' runs past slot 500 takes intName past the top index of 500. Names(intName) then
            ' throws and the Catch ends the job.
            Do While intName < ListSize And Names(intName) = ""
                intName = intName + 1
            Loop
            ' Reached with intName at most 500 here, so when the scan stops at slot 500 and that
            ' slot is empty, the job ends.
            If Names(intName) <> "" Then
                e.HasMorePages = True
                intPage = intPage + 1

            Else
                e.HasMorePages = False
            End If
        Catch
            e.HasMorePages = False
        End Try
        ' The fonts are created anew on each page, so each page disposes its own.
        printFont.Dispose()
        printFont2.Dispose()
        printFont3.Dispose()
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        intName = 1
        intPage = 1
        ' The preview runs the same PrintPage handler from slot 1, since intName was just reset.
        PrintPreviewDialog.Document = PrintDocument
        PrintPreviewDialog.ShowDialog()
    End Sub

End Class
