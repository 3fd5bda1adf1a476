Partial Public Class frmHelp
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tabLists As System.Windows.Forms.TabPage
    Friend WithEvents tabNames As System.Windows.Forms.TabPage
    Friend WithEvents tabFormat As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHelp))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabGeneral = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabLists = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tabNames = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.tabFormat = New System.Windows.Forms.TabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.tabLists.SuspendLayout()
        Me.tabNames.SuspendLayout()
        Me.tabFormat.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabGeneral)
        Me.TabControl1.Controls.Add(Me.tabLists)
        Me.TabControl1.Controls.Add(Me.tabNames)
        Me.TabControl1.Controls.Add(Me.tabFormat)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(392, 368)
        Me.TabControl1.TabIndex = 0
        '
        'tabGeneral
        '
        Me.tabGeneral.BackColor = System.Drawing.Color.White
        Me.tabGeneral.Controls.Add(Me.Label4)
        Me.tabGeneral.Controls.Add(Me.Label3)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(384, 342)
        Me.tabGeneral.TabIndex = 0
        Me.tabGeneral.Text = "General"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(368, 72)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "- FEATURES: Under the format menu you can change the colors on the form as well a" & _
        "s change the names of the eight fields you can fill in information. There are al" & _
        "so tools you can use to view how many names and aliases are on your list as well" & _
        " as a tool that enables you to search through the list for certain information."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(368, 40)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "- ALIASES: Aliases are created like names but inside the Alias box instead. Be sur" & _
        "e to select the proper name before adding aliases to that name."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(368, 80)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "- NAMES: A Name is a name of a person in your list. Names are created by typing t" & _
        "he name into the Name text box near the top of the window. After the name is typ" & _
        "ed in, press the + button below the name to add the name. Eight fields of inform" & _
        "ation, a picture, and aliases can be attached to each name by filling in the info" & _
        "rmation below the name. Be sure to have the proper name selected before adding i" & _
        "nformation to that name."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 56)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "- LISTS: Lists are files that contain groups of names and aliases that the user wi" & _
        "shes to keep track of. Each user may use a seperate list to keep track of their " & _
        "friends or one person may use several lists to keep track of certain groupings o" & _
        "f people."
        '
        'tabLists
        '
        Me.tabLists.BackColor = System.Drawing.Color.White
        Me.tabLists.Controls.Add(Me.Label21)
        Me.tabLists.Controls.Add(Me.Label10)
        Me.tabLists.Controls.Add(Me.Label9)
        Me.tabLists.Controls.Add(Me.Label8)
        Me.tabLists.Controls.Add(Me.Label7)
        Me.tabLists.Controls.Add(Me.Label6)
        Me.tabLists.Controls.Add(Me.Label5)
        Me.tabLists.Location = New System.Drawing.Point(4, 22)
        Me.tabLists.Name = "tabLists"
        Me.tabLists.Size = New System.Drawing.Size(384, 342)
        Me.tabLists.TabIndex = 1
        Me.tabLists.Text = "Lists"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 232)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(368, 32)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "- PRINTING LISTS: Go to File and Print to print out the list. Or you can preview " & _
        "the list first."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(368, 40)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "- DEFAULT LISTS: Go to Tools and then choose either to set the default list to the" & _
        " current list or clear the default list so that a blank list is shown when the p" & _
        "rogram loads."
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(368, 64)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "- SAVING LISTS: Go to File and then Save to save the current list you are working " & _
        "on. You may also choose Save As to change the name of the list. Another option i" & _
        "s to save the list as a text file so that it can be opened by any text editor an" & _
        "d have all of the information readily available."
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(368, 32)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "- OPENING LISTS: Go to File and then Open to load a previously saved list."
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(368, 16)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "- NEW LIST: Go to File and then New to start a fresh new list."
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(368, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "- EXTENSION: All lists have the file extension of .lst"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(368, 56)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "- LISTS: Lists are files that contain groups of names and aliases that the user wi" & _
        "shes to keep track of. Each user may use a seperate list to keep track of their " & _
        "friends or one person may use several lists to keep track of certain groupings o" & _
        "f people."
        '
        'tabNames
        '
        Me.tabNames.BackColor = System.Drawing.Color.White
        Me.tabNames.Controls.Add(Me.Label17)
        Me.tabNames.Controls.Add(Me.Label16)
        Me.tabNames.Controls.Add(Me.Label11)
        Me.tabNames.Controls.Add(Me.Label15)
        Me.tabNames.Controls.Add(Me.Label14)
        Me.tabNames.Controls.Add(Me.Label13)
        Me.tabNames.Controls.Add(Me.Label12)
        Me.tabNames.Location = New System.Drawing.Point(4, 22)
        Me.tabNames.Name = "tabNames"
        Me.tabNames.Size = New System.Drawing.Size(384, 342)
        Me.tabNames.TabIndex = 2
        Me.tabNames.Text = "Name & Alias"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 280)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(368, 40)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "- INFORMATION: There are eight fields of information that can be added to each nam" & _
        "e. Select the name you want and simply type in the information for that name."
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 240)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(368, 40)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "- PICTURES: Press the set button to the right of the picture text box to select a " & _
        "picture for the currently selected name. Each picture has a maximum size of 136 " & _
        "by 136 pixels."
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(368, 56)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "- ALIASES: Aliases are created like names but inside the Alias box instead. Be sur" & _
        "e to select the proper name before adding aliases to that name. Then type in the" & _
        " Alias and choose to add (+), remove (-), or rename (R) the aliases."
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(368, 40)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "- RENAMING NAMES: Click on the arrow in the right side of the Name box and select" & _
        " the name you wish to rename. Then press the R button below the name and type in" & _
        " the new name you want."
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(368, 40)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "- REMOVING NAMES: Click on the arrow in the right side of the Name box and select" & _
        " the name you wish to delete. Then press the - button below the name."
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(368, 40)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "- ADDING NAMES: Once you have a list loaded, you can type in information into the " & _
        "textbox below the Name label. Then to add the name you press the + button right " & _
        "below the name."
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(368, 56)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "- NAMES: A Name is a name of a person in your list. Eight fields of information, " & _
        "a picture, and aliases can be attached to each name by filling in the informatio" & _
        "n below the name. Be sure to have the proper name selected before adding informa" & _
        "tion to that name."
        '
        'tabFormat
        '
        Me.tabFormat.BackColor = System.Drawing.Color.White
        Me.tabFormat.Controls.Add(Me.Label22)
        Me.tabFormat.Controls.Add(Me.Label20)
        Me.tabFormat.Controls.Add(Me.Label19)
        Me.tabFormat.Controls.Add(Me.Label18)
        Me.tabFormat.Location = New System.Drawing.Point(4, 22)
        Me.tabFormat.Name = "tabFormat"
        Me.tabFormat.Size = New System.Drawing.Size(384, 342)
        Me.tabFormat.TabIndex = 3
        Me.tabFormat.Text = "Formats & Tools"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(368, 40)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "- SEARCH: Go to Tools and Search. Then type in the search parameter you are looki" & _
        "ng for and any information found will pop up in the form of the value you are lo" & _
        "oking for and what name that value is attached to."
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(368, 32)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "- LIST SIZE: Go to Tools and List Size to see how many names and aliases are in yo" & _
        "ur list."
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(368, 40)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "- MODIFYING FIELDS: You can modify the names of the eight fields of information at" & _
        " the bottom by going to the Format menu and selecting Modify Fields. Then type i" & _
        "n the new field names as you see fit."
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(368, 40)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "- COLORS: Go to the format menu and choose which color you wish to change. A slidi" & _
        "ng bar then pops up. Slide it until the color you want pops up."
        '
        'frmHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(392, 368)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.TabControl1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabLists.ResumeLayout(False)
        Me.tabNames.ResumeLayout(False)
        Me.tabFormat.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
