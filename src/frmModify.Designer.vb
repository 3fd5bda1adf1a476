Partial Public Class frmModify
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
    Friend WithEvents txtField1 As System.Windows.Forms.TextBox
    Friend WithEvents txtField2 As System.Windows.Forms.TextBox
    Friend WithEvents txtField3 As System.Windows.Forms.TextBox
    Friend WithEvents txtField4 As System.Windows.Forms.TextBox
    Friend WithEvents txtField5 As System.Windows.Forms.TextBox
    Friend WithEvents txtField6 As System.Windows.Forms.TextBox
    Friend WithEvents txtField7 As System.Windows.Forms.TextBox
    Friend WithEvents txtField8 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtField1 = New System.Windows.Forms.TextBox()
        Me.txtField2 = New System.Windows.Forms.TextBox()
        Me.txtField3 = New System.Windows.Forms.TextBox()
        Me.txtField4 = New System.Windows.Forms.TextBox()
        Me.txtField5 = New System.Windows.Forms.TextBox()
        Me.txtField6 = New System.Windows.Forms.TextBox()
        Me.txtField7 = New System.Windows.Forms.TextBox()
        Me.txtField8 = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtField1
        '
        Me.txtField1.Location = New System.Drawing.Point(8, 32)
        Me.txtField1.MaxLength = 13
        Me.txtField1.Name = "txtField1"
        Me.txtField1.Size = New System.Drawing.Size(96, 20)
        Me.txtField1.TabIndex = 0
        Me.txtField1.Text = ""
        '
        'txtField2
        '
        Me.txtField2.Location = New System.Drawing.Point(8, 56)
        Me.txtField2.MaxLength = 13
        Me.txtField2.Name = "txtField2"
        Me.txtField2.Size = New System.Drawing.Size(96, 20)
        Me.txtField2.TabIndex = 1
        Me.txtField2.Text = ""
        '
        'txtField3
        '
        Me.txtField3.Location = New System.Drawing.Point(8, 80)
        Me.txtField3.MaxLength = 13
        Me.txtField3.Name = "txtField3"
        Me.txtField3.Size = New System.Drawing.Size(96, 20)
        Me.txtField3.TabIndex = 2
        Me.txtField3.Text = ""
        '
        'txtField4
        '
        Me.txtField4.Location = New System.Drawing.Point(8, 104)
        Me.txtField4.MaxLength = 13
        Me.txtField4.Name = "txtField4"
        Me.txtField4.Size = New System.Drawing.Size(96, 20)
        Me.txtField4.TabIndex = 3
        Me.txtField4.Text = ""
        '
        'txtField5
        '
        Me.txtField5.Location = New System.Drawing.Point(8, 128)
        Me.txtField5.MaxLength = 13
        Me.txtField5.Name = "txtField5"
        Me.txtField5.Size = New System.Drawing.Size(96, 20)
        Me.txtField5.TabIndex = 4
        Me.txtField5.Text = ""
        '
        'txtField6
        '
        Me.txtField6.Location = New System.Drawing.Point(8, 152)
        Me.txtField6.MaxLength = 13
        Me.txtField6.Name = "txtField6"
        Me.txtField6.Size = New System.Drawing.Size(96, 20)
        Me.txtField6.TabIndex = 5
        Me.txtField6.Text = ""
        '
        'txtField7
        '
        Me.txtField7.Location = New System.Drawing.Point(8, 176)
        Me.txtField7.MaxLength = 13
        Me.txtField7.Name = "txtField7"
        Me.txtField7.Size = New System.Drawing.Size(96, 20)
        Me.txtField7.TabIndex = 6
        Me.txtField7.Text = ""
        '
        'txtField8
        '
        Me.txtField8.Location = New System.Drawing.Point(8, 200)
        Me.txtField8.MaxLength = 13
        Me.txtField8.Name = "txtField8"
        Me.txtField8.Size = New System.Drawing.Size(96, 20)
        Me.txtField8.TabIndex = 7
        Me.txtField8.Text = ""
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(112, 32)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(72, 23)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 232)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Modify Fields..."
        '
        'frmModify
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(194, 232)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtField8)
        Me.Controls.Add(Me.txtField7)
        Me.Controls.Add(Me.txtField6)
        Me.Controls.Add(Me.txtField5)
        Me.Controls.Add(Me.txtField4)
        Me.Controls.Add(Me.txtField3)
        Me.Controls.Add(Me.txtField2)
        Me.Controls.Add(Me.txtField1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "frmModify"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modify Fields..."
        Me.ResumeLayout(False)

    End Sub

End Class
