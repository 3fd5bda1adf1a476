Partial Class frmSearch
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents ScrollBar As System.Windows.Forms.VScrollBar
    Friend WithEvents lblValue1 As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents lblName3 As System.Windows.Forms.Label
    Friend WithEvents lblValue3 As System.Windows.Forms.Label
    Friend WithEvents lblName5 As System.Windows.Forms.Label
    Friend WithEvents lblValue5 As System.Windows.Forms.Label
    Friend WithEvents lblName7 As System.Windows.Forms.Label
    Friend WithEvents lblValue7 As System.Windows.Forms.Label
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents lblValue2 As System.Windows.Forms.Label
    Friend WithEvents lblName4 As System.Windows.Forms.Label
    Friend WithEvents lblValue4 As System.Windows.Forms.Label
    Friend WithEvents lblName6 As System.Windows.Forms.Label
    Friend WithEvents lblValue6 As System.Windows.Forms.Label
    Friend WithEvents lblName8 As System.Windows.Forms.Label
    Friend WithEvents lblValue8 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSearch))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ScrollBar = New System.Windows.Forms.VScrollBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lblValue1 = New System.Windows.Forms.Label()
        Me.lblName1 = New System.Windows.Forms.Label()
        Me.lblName3 = New System.Windows.Forms.Label()
        Me.lblValue3 = New System.Windows.Forms.Label()
        Me.lblName5 = New System.Windows.Forms.Label()
        Me.lblValue5 = New System.Windows.Forms.Label()
        Me.lblName7 = New System.Windows.Forms.Label()
        Me.lblValue7 = New System.Windows.Forms.Label()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.lblValue2 = New System.Windows.Forms.Label()
        Me.lblName4 = New System.Windows.Forms.Label()
        Me.lblValue4 = New System.Windows.Forms.Label()
        Me.lblName6 = New System.Windows.Forms.Label()
        Me.lblValue6 = New System.Windows.Forms.Label()
        Me.lblName8 = New System.Windows.Forms.Label()
        Me.lblValue8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Search Value"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label2.Location = New System.Drawing.Point(216, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScrollBar
        '
        Me.ScrollBar.LargeChange = 1
        Me.ScrollBar.Location = New System.Drawing.Point(328, 64)
        Me.ScrollBar.Maximum = 0
        Me.ScrollBar.Name = "ScrollBar"
        Me.ScrollBar.Size = New System.Drawing.Size(17, 128)
        Me.ScrollBar.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Enter a search parameter:"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(144, 8)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(192, 20)
        Me.txtSearch.TabIndex = 4
        Me.txtSearch.Text = ""
        '
        'lblValue1
        '
        Me.lblValue1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.lblValue1.Location = New System.Drawing.Point(8, 64)
        Me.lblValue1.Name = "lblValue1"
        Me.lblValue1.Size = New System.Drawing.Size(200, 16)
        Me.lblValue1.TabIndex = 5
        '
        'lblName1
        '
        Me.lblName1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.lblName1.Location = New System.Drawing.Point(216, 64)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(104, 16)
        Me.lblName1.TabIndex = 6
        '
        'lblName3
        '
        Me.lblName3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.lblName3.Location = New System.Drawing.Point(216, 96)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(104, 16)
        Me.lblName3.TabIndex = 8
        '
        'lblValue3
        '
        Me.lblValue3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.lblValue3.Location = New System.Drawing.Point(8, 96)
        Me.lblValue3.Name = "lblValue3"
        Me.lblValue3.Size = New System.Drawing.Size(200, 16)
        Me.lblValue3.TabIndex = 7
        '
        'lblName5
        '
        Me.lblName5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.lblName5.Location = New System.Drawing.Point(216, 128)
        Me.lblName5.Name = "lblName5"
        Me.lblName5.Size = New System.Drawing.Size(104, 16)
        Me.lblName5.TabIndex = 10
        '
        'lblValue5
        '
        Me.lblValue5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.lblValue5.Location = New System.Drawing.Point(8, 128)
        Me.lblValue5.Name = "lblValue5"
        Me.lblValue5.Size = New System.Drawing.Size(200, 16)
        Me.lblValue5.TabIndex = 9
        '
        'lblName7
        '
        Me.lblName7.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.lblName7.Location = New System.Drawing.Point(216, 160)
        Me.lblName7.Name = "lblName7"
        Me.lblName7.Size = New System.Drawing.Size(104, 16)
        Me.lblName7.TabIndex = 12
        '
        'lblValue7
        '
        Me.lblValue7.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.lblValue7.Location = New System.Drawing.Point(8, 160)
        Me.lblValue7.Name = "lblValue7"
        Me.lblValue7.Size = New System.Drawing.Size(200, 16)
        Me.lblValue7.TabIndex = 11
        '
        'lblName2
        '
        Me.lblName2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.lblName2.Location = New System.Drawing.Point(216, 80)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(104, 16)
        Me.lblName2.TabIndex = 14
        '
        'lblValue2
        '
        Me.lblValue2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.lblValue2.Location = New System.Drawing.Point(8, 80)
        Me.lblValue2.Name = "lblValue2"
        Me.lblValue2.Size = New System.Drawing.Size(200, 16)
        Me.lblValue2.TabIndex = 13
        '
        'lblName4
        '
        Me.lblName4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.lblName4.Location = New System.Drawing.Point(216, 112)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(104, 16)
        Me.lblName4.TabIndex = 16
        '
        'lblValue4
        '
        Me.lblValue4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.lblValue4.Location = New System.Drawing.Point(8, 112)
        Me.lblValue4.Name = "lblValue4"
        Me.lblValue4.Size = New System.Drawing.Size(200, 16)
        Me.lblValue4.TabIndex = 15
        '
        'lblName6
        '
        Me.lblName6.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.lblName6.Location = New System.Drawing.Point(216, 144)
        Me.lblName6.Name = "lblName6"
        Me.lblName6.Size = New System.Drawing.Size(104, 16)
        Me.lblName6.TabIndex = 18
        '
        'lblValue6
        '
        Me.lblValue6.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.lblValue6.Location = New System.Drawing.Point(8, 144)
        Me.lblValue6.Name = "lblValue6"
        Me.lblValue6.Size = New System.Drawing.Size(200, 16)
        Me.lblValue6.TabIndex = 17
        '
        'lblName8
        '
        Me.lblName8.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.lblName8.Location = New System.Drawing.Point(216, 176)
        Me.lblName8.Name = "lblName8"
        Me.lblName8.Size = New System.Drawing.Size(104, 16)
        Me.lblName8.TabIndex = 20
        '
        'lblValue8
        '
        Me.lblValue8.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.lblValue8.Location = New System.Drawing.Point(8, 176)
        Me.lblValue8.Name = "lblValue8"
        Me.lblValue8.Size = New System.Drawing.Size(200, 16)
        Me.lblValue8.TabIndex = 19
        '
        'frmSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(346, 200)
        Me.Controls.Add(Me.lblName8)
        Me.Controls.Add(Me.lblValue8)
        Me.Controls.Add(Me.lblName6)
        Me.Controls.Add(Me.lblValue6)
        Me.Controls.Add(Me.lblName4)
        Me.Controls.Add(Me.lblValue4)
        Me.Controls.Add(Me.lblName2)
        Me.Controls.Add(Me.lblValue2)
        Me.Controls.Add(Me.lblName7)
        Me.Controls.Add(Me.lblValue7)
        Me.Controls.Add(Me.lblName5)
        Me.Controls.Add(Me.lblValue5)
        Me.Controls.Add(Me.lblName3)
        Me.Controls.Add(Me.lblValue3)
        Me.Controls.Add(Me.lblName1)
        Me.Controls.Add(Me.lblValue1)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ScrollBar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search"
        Me.ResumeLayout(False)

    End Sub

End Class
