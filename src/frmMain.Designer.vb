Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblList As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents picPicture As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents cboName As System.Windows.Forms.ComboBox
    Friend WithEvents btnNameAdd As System.Windows.Forms.Button
    Friend WithEvents btnNameDelete As System.Windows.Forms.Button
    Friend WithEvents btnNameRename As System.Windows.Forms.Button
    Friend WithEvents btnAliasRename As System.Windows.Forms.Button
    Friend WithEvents btnAliasDelete As System.Windows.Forms.Button
    Friend WithEvents btnAliasAdd As System.Windows.Forms.Button
    Friend WithEvents cboAlias As System.Windows.Forms.ComboBox
    Friend WithEvents lblAlias As System.Windows.Forms.Label
    Friend WithEvents lblPicture As System.Windows.Forms.Label
    Friend WithEvents txtPicture As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblField1 As System.Windows.Forms.Label
    Friend WithEvents lblField2 As System.Windows.Forms.Label
    Friend WithEvents lblField3 As System.Windows.Forms.Label
    Friend WithEvents lblField4 As System.Windows.Forms.Label
    Friend WithEvents lblField5 As System.Windows.Forms.Label
    Friend WithEvents lblField6 As System.Windows.Forms.Label
    Friend WithEvents lblField7 As System.Windows.Forms.Label
    Friend WithEvents lblField8 As System.Windows.Forms.Label
    Friend WithEvents txtField1 As System.Windows.Forms.TextBox
    Friend WithEvents txtField2 As System.Windows.Forms.TextBox
    Friend WithEvents txtField3 As System.Windows.Forms.TextBox
    Friend WithEvents txtField4 As System.Windows.Forms.TextBox
    Friend WithEvents txtField8 As System.Windows.Forms.TextBox
    Friend WithEvents txtField7 As System.Windows.Forms.TextBox
    Friend WithEvents txtField6 As System.Windows.Forms.TextBox
    Friend WithEvents txtField5 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveAsText As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddName As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoveName As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRenameName As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddAlias As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoveAlias As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRenameAlias As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetPicture As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBackgroundColor As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLabelColor As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTextColor As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTextboxColor As System.Windows.Forms.MenuItem
    Friend WithEvents mnuModifyFields As System.Windows.Forms.MenuItem
    Friend WithEvents mnuListSize As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSearch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNotes As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents btnSetPic As System.Windows.Forms.Button
    Friend WithEvents txtList As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialogText As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogPics As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDefaultList As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClearDefaultList As System.Windows.Forms.MenuItem
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.lblList = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.picPicture = New System.Windows.Forms.PictureBox
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuNew = New System.Windows.Forms.MenuItem
        Me.mnuOpen = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.mnuSaveAs = New System.Windows.Forms.MenuItem
        Me.mnuSaveAsText = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.mnuPrintPreview = New System.Windows.Forms.MenuItem
        Me.mnuPrint = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuAddName = New System.Windows.Forms.MenuItem
        Me.mnuRemoveName = New System.Windows.Forms.MenuItem
        Me.mnuRenameName = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.mnuAddAlias = New System.Windows.Forms.MenuItem
        Me.mnuRemoveAlias = New System.Windows.Forms.MenuItem
        Me.mnuRenameAlias = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.mnuSetPicture = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuBackgroundColor = New System.Windows.Forms.MenuItem
        Me.mnuLabelColor = New System.Windows.Forms.MenuItem
        Me.mnuTextColor = New System.Windows.Forms.MenuItem
        Me.mnuTextboxColor = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.mnuModifyFields = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuListSize = New System.Windows.Forms.MenuItem
        Me.mnuSearch = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuDefaultList = New System.Windows.Forms.MenuItem
        Me.mnuClearDefaultList = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuNotes = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.cboName = New System.Windows.Forms.ComboBox
        Me.btnNameAdd = New System.Windows.Forms.Button
        Me.btnNameDelete = New System.Windows.Forms.Button
        Me.btnNameRename = New System.Windows.Forms.Button
        Me.btnAliasRename = New System.Windows.Forms.Button
        Me.btnAliasDelete = New System.Windows.Forms.Button
        Me.btnAliasAdd = New System.Windows.Forms.Button
        Me.cboAlias = New System.Windows.Forms.ComboBox
        Me.lblAlias = New System.Windows.Forms.Label
        Me.lblPicture = New System.Windows.Forms.Label
        Me.txtPicture = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblField1 = New System.Windows.Forms.Label
        Me.lblField2 = New System.Windows.Forms.Label
        Me.lblField3 = New System.Windows.Forms.Label
        Me.lblField4 = New System.Windows.Forms.Label
        Me.lblField5 = New System.Windows.Forms.Label
        Me.lblField6 = New System.Windows.Forms.Label
        Me.lblField7 = New System.Windows.Forms.Label
        Me.lblField8 = New System.Windows.Forms.Label
        Me.txtField1 = New System.Windows.Forms.TextBox
        Me.txtField2 = New System.Windows.Forms.TextBox
        Me.txtField3 = New System.Windows.Forms.TextBox
        Me.txtField4 = New System.Windows.Forms.TextBox
        Me.txtField8 = New System.Windows.Forms.TextBox
        Me.txtField7 = New System.Windows.Forms.TextBox
        Me.txtField6 = New System.Windows.Forms.TextBox
        Me.txtField5 = New System.Windows.Forms.TextBox
        Me.btnSetPic = New System.Windows.Forms.Button
        Me.txtList = New System.Windows.Forms.Label
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.SaveFileDialogText = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialogPics = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.SuspendLayout()
        '
        'lblList
        '
        Me.lblList.BackColor = System.Drawing.SystemColors.Control
        Me.lblList.Location = New System.Drawing.Point(8, 8)
        Me.lblList.Name = "lblList"
        Me.lblList.Size = New System.Drawing.Size(80, 23)
        Me.lblList.TabIndex = 1
        Me.lblList.Text = "List Name"
        Me.lblList.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.SystemColors.Control
        Me.lblName.Location = New System.Drawing.Point(8, 40)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(160, 64)
        Me.lblName.TabIndex = 2
        Me.lblName.Text = "Name"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picPicture
        '
        Me.picPicture.BackColor = System.Drawing.Color.Transparent
        Me.picPicture.Location = New System.Drawing.Point(168, 40)
        Me.picPicture.Name = "picPicture"
        Me.picPicture.Size = New System.Drawing.Size(136, 136)
        Me.picPicture.TabIndex = 3
        Me.picPicture.TabStop = False
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.mnuOpen, Me.MenuItem14, Me.mnuSave, Me.mnuSaveAs, Me.mnuSaveAsText, Me.MenuItem15, Me.mnuPrintPreview, Me.mnuPrint, Me.MenuItem16, Me.mnuExit})
        Me.MenuItem1.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Index = 0
        Me.mnuNew.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.mnuNew.Text = "&New"
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 1
        Me.mnuOpen.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuOpen.Text = "&Open..."
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 2
        Me.MenuItem14.Text = "-"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 3
        Me.mnuSave.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuSave.Text = "&Save"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Index = 4
        Me.mnuSaveAs.Shortcut = System.Windows.Forms.Shortcut.CtrlA
        Me.mnuSaveAs.Text = "Save &As..."
        '
        'mnuSaveAsText
        '
        Me.mnuSaveAsText.Index = 5
        Me.mnuSaveAsText.Shortcut = System.Windows.Forms.Shortcut.CtrlT
        Me.mnuSaveAsText.Text = "&Save As Text..."
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 6
        Me.MenuItem15.Text = "-"
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.Index = 7
        Me.mnuPrintPreview.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftP
        Me.mnuPrintPreview.Text = "P&rint Preview..."
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 8
        Me.mnuPrint.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.mnuPrint.Text = "&Print"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 9
        Me.MenuItem16.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 10
        Me.mnuExit.Shortcut = System.Windows.Forms.Shortcut.CtrlQ
        Me.mnuExit.Text = "E&xit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddName, Me.mnuRemoveName, Me.mnuRenameName, Me.MenuItem19, Me.mnuAddAlias, Me.mnuRemoveAlias, Me.mnuRenameAlias, Me.MenuItem23, Me.mnuSetPicture})
        Me.MenuItem2.Text = "&Edit"
        '
        'mnuAddName
        '
        Me.mnuAddName.Index = 0
        Me.mnuAddName.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.mnuAddName.Text = "&Add Name"
        '
        'mnuRemoveName
        '
        Me.mnuRemoveName.Index = 1
        Me.mnuRemoveName.Shortcut = System.Windows.Forms.Shortcut.F3
        Me.mnuRemoveName.Text = "&Remove Name"
        '
        'mnuRenameName
        '
        Me.mnuRenameName.Index = 2
        Me.mnuRenameName.Shortcut = System.Windows.Forms.Shortcut.F4
        Me.mnuRenameName.Text = "R&ename Name"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 3
        Me.MenuItem19.Text = "-"
        '
        'mnuAddAlias
        '
        Me.mnuAddAlias.Index = 4
        Me.mnuAddAlias.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.mnuAddAlias.Text = "A&dd Alias"
        '
        'mnuRemoveAlias
        '
        Me.mnuRemoveAlias.Index = 5
        Me.mnuRemoveAlias.Shortcut = System.Windows.Forms.Shortcut.F6
        Me.mnuRemoveAlias.Text = "Re&move Alias"
        '
        'mnuRenameAlias
        '
        Me.mnuRenameAlias.Index = 6
        Me.mnuRenameAlias.Shortcut = System.Windows.Forms.Shortcut.F7
        Me.mnuRenameAlias.Text = "Re&name Alias"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 7
        Me.MenuItem23.Text = "-"
        '
        'mnuSetPicture
        '
        Me.mnuSetPicture.Index = 8
        Me.mnuSetPicture.Shortcut = System.Windows.Forms.Shortcut.F8
        Me.mnuSetPicture.Text = "&Set Picture..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBackgroundColor, Me.mnuLabelColor, Me.mnuTextColor, Me.mnuTextboxColor, Me.MenuItem29, Me.mnuModifyFields})
        Me.MenuItem3.Text = "&Format"
        '
        'mnuBackgroundColor
        '
        Me.mnuBackgroundColor.Index = 0
        Me.mnuBackgroundColor.Text = "&Background Color..."
        '
        'mnuLabelColor
        '
        Me.mnuLabelColor.Index = 1
        Me.mnuLabelColor.Text = "&Label Color..."
        '
        'mnuTextColor
        '
        Me.mnuTextColor.Index = 2
        Me.mnuTextColor.Text = "&Text Color..."
        '
        'mnuTextboxColor
        '
        Me.mnuTextboxColor.Index = 3
        Me.mnuTextboxColor.Text = "T&extbox Color..."
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 4
        Me.MenuItem29.Text = "-"
        '
        'mnuModifyFields
        '
        Me.mnuModifyFields.Index = 5
        Me.mnuModifyFields.Text = "&Modify Fields..."
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuListSize, Me.mnuSearch, Me.MenuItem6, Me.mnuDefaultList, Me.mnuClearDefaultList})
        Me.MenuItem4.Text = "&Tools"
        '
        'mnuListSize
        '
        Me.mnuListSize.Index = 0
        Me.mnuListSize.Text = "&List Size..."
        '
        'mnuSearch
        '
        Me.mnuSearch.Index = 1
        Me.mnuSearch.Text = "&Search"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.Text = "-"
        '
        'mnuDefaultList
        '
        Me.mnuDefaultList.Index = 3
        Me.mnuDefaultList.Text = "Set &Default List"
        '
        'mnuClearDefaultList
        '
        Me.mnuClearDefaultList.Index = 4
        Me.mnuClearDefaultList.Text = "&Clear Default List"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelp, Me.mnuNotes, Me.mnuAbout})
        Me.MenuItem5.Text = "&Help"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 0
        Me.mnuHelp.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.mnuHelp.Text = "&Help"
        '
        'mnuNotes
        '
        Me.mnuNotes.Index = 1
        Me.mnuNotes.Text = "&Notes..."
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 2
        Me.mnuAbout.Text = "&About..."
        '
        'cboName
        '
        Me.cboName.Location = New System.Drawing.Point(8, 56)
        Me.cboName.Name = "cboName"
        Me.cboName.Size = New System.Drawing.Size(160, 21)
        Me.cboName.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cboName, "Current Name")
        '
        'btnNameAdd
        '
        Me.btnNameAdd.Location = New System.Drawing.Point(16, 80)
        Me.btnNameAdd.Name = "btnNameAdd"
        Me.btnNameAdd.Size = New System.Drawing.Size(24, 23)
        Me.btnNameAdd.TabIndex = 5
        Me.btnNameAdd.Text = "+"
        Me.ToolTip.SetToolTip(Me.btnNameAdd, "Add Name")
        '
        'btnNameDelete
        '
        Me.btnNameDelete.Location = New System.Drawing.Point(48, 80)
        Me.btnNameDelete.Name = "btnNameDelete"
        Me.btnNameDelete.Size = New System.Drawing.Size(24, 23)
        Me.btnNameDelete.TabIndex = 6
        Me.btnNameDelete.Text = "-"
        Me.ToolTip.SetToolTip(Me.btnNameDelete, "Remove Name")
        '
        'btnNameRename
        '
        Me.btnNameRename.Location = New System.Drawing.Point(80, 80)
        Me.btnNameRename.Name = "btnNameRename"
        Me.btnNameRename.Size = New System.Drawing.Size(24, 23)
        Me.btnNameRename.TabIndex = 7
        Me.btnNameRename.Text = "R"
        Me.ToolTip.SetToolTip(Me.btnNameRename, "Rename Name")
        '
        'btnAliasRename
        '
        Me.btnAliasRename.Location = New System.Drawing.Point(80, 152)
        Me.btnAliasRename.Name = "btnAliasRename"
        Me.btnAliasRename.Size = New System.Drawing.Size(24, 23)
        Me.btnAliasRename.TabIndex = 12
        Me.btnAliasRename.Text = "R"
        Me.ToolTip.SetToolTip(Me.btnAliasRename, "Rename Alias")
        '
        'btnAliasDelete
        '
        Me.btnAliasDelete.Location = New System.Drawing.Point(48, 152)
        Me.btnAliasDelete.Name = "btnAliasDelete"
        Me.btnAliasDelete.Size = New System.Drawing.Size(24, 23)
        Me.btnAliasDelete.TabIndex = 11
        Me.btnAliasDelete.Text = "-"
        Me.ToolTip.SetToolTip(Me.btnAliasDelete, "Remove Alias")
        '
        'btnAliasAdd
        '
        Me.btnAliasAdd.Location = New System.Drawing.Point(16, 152)
        Me.btnAliasAdd.Name = "btnAliasAdd"
        Me.btnAliasAdd.Size = New System.Drawing.Size(24, 23)
        Me.btnAliasAdd.TabIndex = 10
        Me.btnAliasAdd.Text = "+"
        Me.ToolTip.SetToolTip(Me.btnAliasAdd, "Add Alias")
        '
        'cboAlias
        '
        Me.cboAlias.Location = New System.Drawing.Point(8, 128)
        Me.cboAlias.Name = "cboAlias"
        Me.cboAlias.Size = New System.Drawing.Size(160, 21)
        Me.cboAlias.TabIndex = 9
        Me.ToolTip.SetToolTip(Me.cboAlias, "Current Alias")
        '
        'lblAlias
        '
        Me.lblAlias.BackColor = System.Drawing.SystemColors.Control
        Me.lblAlias.Location = New System.Drawing.Point(8, 112)
        Me.lblAlias.Name = "lblAlias"
        Me.lblAlias.Size = New System.Drawing.Size(160, 64)
        Me.lblAlias.TabIndex = 8
        Me.lblAlias.Text = "Alias"
        Me.lblAlias.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPicture
        '
        Me.lblPicture.BackColor = System.Drawing.SystemColors.Control
        Me.lblPicture.Location = New System.Drawing.Point(8, 184)
        Me.lblPicture.Name = "lblPicture"
        Me.lblPicture.Size = New System.Drawing.Size(80, 23)
        Me.lblPicture.TabIndex = 13
        Me.lblPicture.Text = "Picture"
        Me.lblPicture.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPicture
        '
        Me.txtPicture.Location = New System.Drawing.Point(88, 184)
        Me.txtPicture.Name = "txtPicture"
        Me.txtPicture.Size = New System.Drawing.Size(176, 20)
        Me.txtPicture.TabIndex = 14
        Me.txtPicture.Text = ""
        Me.ToolTip.SetToolTip(Me.txtPicture, "Current Picture")
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(312, 1)
        Me.Label1.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 1)
        Me.Label2.TabIndex = 16
        '
        'lblField1
        '
        Me.lblField1.BackColor = System.Drawing.SystemColors.Control
        Me.lblField1.Location = New System.Drawing.Point(8, 216)
        Me.lblField1.Name = "lblField1"
        Me.lblField1.Size = New System.Drawing.Size(80, 23)
        Me.lblField1.TabIndex = 17
        Me.lblField1.Text = "Nickname"
        Me.lblField1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblField2
        '
        Me.lblField2.BackColor = System.Drawing.SystemColors.Control
        Me.lblField2.Location = New System.Drawing.Point(8, 240)
        Me.lblField2.Name = "lblField2"
        Me.lblField2.Size = New System.Drawing.Size(80, 23)
        Me.lblField2.TabIndex = 18
        Me.lblField2.Text = "Age"
        Me.lblField2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblField3
        '
        Me.lblField3.BackColor = System.Drawing.SystemColors.Control
        Me.lblField3.Location = New System.Drawing.Point(8, 264)
        Me.lblField3.Name = "lblField3"
        Me.lblField3.Size = New System.Drawing.Size(80, 23)
        Me.lblField3.TabIndex = 19
        Me.lblField3.Text = "Location"
        Me.lblField3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblField4
        '
        Me.lblField4.BackColor = System.Drawing.SystemColors.Control
        Me.lblField4.Location = New System.Drawing.Point(8, 288)
        Me.lblField4.Name = "lblField4"
        Me.lblField4.Size = New System.Drawing.Size(80, 23)
        Me.lblField4.TabIndex = 20
        Me.lblField4.Text = "Phone #"
        Me.lblField4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblField5
        '
        Me.lblField5.BackColor = System.Drawing.SystemColors.Control
        Me.lblField5.Location = New System.Drawing.Point(8, 312)
        Me.lblField5.Name = "lblField5"
        Me.lblField5.Size = New System.Drawing.Size(80, 23)
        Me.lblField5.TabIndex = 21
        Me.lblField5.Text = "Email"
        Me.lblField5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblField6
        '
        Me.lblField6.BackColor = System.Drawing.SystemColors.Control
        Me.lblField6.Location = New System.Drawing.Point(8, 336)
        Me.lblField6.Name = "lblField6"
        Me.lblField6.Size = New System.Drawing.Size(80, 23)
        Me.lblField6.TabIndex = 22
        Me.lblField6.Text = "Messenger"
        Me.lblField6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblField7
        '
        Me.lblField7.BackColor = System.Drawing.SystemColors.Control
        Me.lblField7.Location = New System.Drawing.Point(8, 360)
        Me.lblField7.Name = "lblField7"
        Me.lblField7.Size = New System.Drawing.Size(80, 23)
        Me.lblField7.TabIndex = 23
        Me.lblField7.Text = "Comments"
        Me.lblField7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblField8
        '
        Me.lblField8.BackColor = System.Drawing.SystemColors.Control
        Me.lblField8.Location = New System.Drawing.Point(8, 384)
        Me.lblField8.Name = "lblField8"
        Me.lblField8.Size = New System.Drawing.Size(80, 23)
        Me.lblField8.TabIndex = 24
        Me.lblField8.Text = "Other"
        Me.lblField8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtField1
        '
        Me.txtField1.Location = New System.Drawing.Point(88, 216)
        Me.txtField1.Name = "txtField1"
        Me.txtField1.Size = New System.Drawing.Size(216, 20)
        Me.txtField1.TabIndex = 25
        Me.txtField1.Text = ""
        '
        'txtField2
        '
        Me.txtField2.Location = New System.Drawing.Point(88, 240)
        Me.txtField2.Name = "txtField2"
        Me.txtField2.Size = New System.Drawing.Size(216, 20)
        Me.txtField2.TabIndex = 26
        Me.txtField2.Text = ""
        '
        'txtField3
        '
        Me.txtField3.Location = New System.Drawing.Point(88, 264)
        Me.txtField3.Name = "txtField3"
        Me.txtField3.Size = New System.Drawing.Size(216, 20)
        Me.txtField3.TabIndex = 27
        Me.txtField3.Text = ""
        '
        'txtField4
        '
        Me.txtField4.Location = New System.Drawing.Point(88, 288)
        Me.txtField4.Name = "txtField4"
        Me.txtField4.Size = New System.Drawing.Size(216, 20)
        Me.txtField4.TabIndex = 28
        Me.txtField4.Text = ""
        '
        'txtField8
        '
        Me.txtField8.Location = New System.Drawing.Point(88, 384)
        Me.txtField8.Name = "txtField8"
        Me.txtField8.Size = New System.Drawing.Size(216, 20)
        Me.txtField8.TabIndex = 32
        Me.txtField8.Text = ""
        '
        'txtField7
        '
        Me.txtField7.Location = New System.Drawing.Point(88, 360)
        Me.txtField7.Name = "txtField7"
        Me.txtField7.Size = New System.Drawing.Size(216, 20)
        Me.txtField7.TabIndex = 31
        Me.txtField7.Text = ""
        '
        'txtField6
        '
        Me.txtField6.Location = New System.Drawing.Point(88, 336)
        Me.txtField6.Name = "txtField6"
        Me.txtField6.Size = New System.Drawing.Size(216, 20)
        Me.txtField6.TabIndex = 30
        Me.txtField6.Text = ""
        '
        'txtField5
        '
        Me.txtField5.Location = New System.Drawing.Point(88, 312)
        Me.txtField5.Name = "txtField5"
        Me.txtField5.Size = New System.Drawing.Size(216, 20)
        Me.txtField5.TabIndex = 29
        Me.txtField5.Text = ""
        '
        'btnSetPic
        '
        Me.btnSetPic.Location = New System.Drawing.Point(272, 184)
        Me.btnSetPic.Name = "btnSetPic"
        Me.btnSetPic.Size = New System.Drawing.Size(32, 23)
        Me.btnSetPic.TabIndex = 33
        Me.btnSetPic.Text = "Set"
        Me.ToolTip.SetToolTip(Me.btnSetPic, "Set Picture")
        '
        'txtList
        '
        Me.txtList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtList.Location = New System.Drawing.Point(88, 8)
        Me.txtList.Name = "txtList"
        Me.txtList.Size = New System.Drawing.Size(216, 22)
        Me.txtList.TabIndex = 34
        Me.ToolTip.SetToolTip(Me.txtList, "Current List")
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "lst"
        Me.OpenFileDialog.Filter = "Lists (*.lst)|*.lst"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "lst"
        Me.SaveFileDialog.Filter = "Lists (*.lst)|*.lst"
        '
        'SaveFileDialogText
        '
        Me.SaveFileDialogText.DefaultExt = "txt"
        Me.SaveFileDialogText.Filter = "Text (*.txt)|*.txt"
        '
        'OpenFileDialogPics
        '
        Me.OpenFileDialogPics.DefaultExt = "jpg"
        Me.OpenFileDialogPics.Filter = "JPeg (*.jpg)|*.jpg|Bitmap (*.bmp)|*.bmp|GIF (*.gif)|*.gif"
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Location = New System.Drawing.Point(22, 29)
        Me.PrintPreviewDialog.MinimumSize = New System.Drawing.Size(375, 250)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog"
        Me.PrintPreviewDialog.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(312, 411)
        Me.Controls.Add(Me.txtList)
        Me.Controls.Add(Me.btnSetPic)
        Me.Controls.Add(Me.txtField8)
        Me.Controls.Add(Me.txtField7)
        Me.Controls.Add(Me.txtField6)
        Me.Controls.Add(Me.txtField5)
        Me.Controls.Add(Me.txtField4)
        Me.Controls.Add(Me.txtField3)
        Me.Controls.Add(Me.txtField2)
        Me.Controls.Add(Me.txtField1)
        Me.Controls.Add(Me.txtPicture)
        Me.Controls.Add(Me.lblField8)
        Me.Controls.Add(Me.lblField7)
        Me.Controls.Add(Me.lblField6)
        Me.Controls.Add(Me.lblField5)
        Me.Controls.Add(Me.lblField4)
        Me.Controls.Add(Me.lblField3)
        Me.Controls.Add(Me.lblField2)
        Me.Controls.Add(Me.lblField1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPicture)
        Me.Controls.Add(Me.btnAliasRename)
        Me.Controls.Add(Me.btnAliasDelete)
        Me.Controls.Add(Me.btnAliasAdd)
        Me.Controls.Add(Me.cboAlias)
        Me.Controls.Add(Me.lblAlias)
        Me.Controls.Add(Me.btnNameRename)
        Me.Controls.Add(Me.btnNameDelete)
        Me.Controls.Add(Me.btnNameAdd)
        Me.Controls.Add(Me.cboName)
        Me.Controls.Add(Me.picPicture)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Belvodex's Alias Organizer 3.0"
        Me.ResumeLayout(False)

    End Sub

End Class
