Partial Public Class config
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CountdownCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents MinuteCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents TimeDoneCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtBoxImport As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseImport As System.Windows.Forms.Button
    Friend WithEvents btnDefaults As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBoxImport2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBoxImport3 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseImport2 As System.Windows.Forms.Button
    Friend WithEvents btnBrowseImport3 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(config))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TimeDoneCheckbox = New System.Windows.Forms.CheckBox()
        Me.CountdownCheckbox = New System.Windows.Forms.CheckBox()
        Me.MinuteCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnBrowseImport3 = New System.Windows.Forms.Button()
        Me.btnBrowseImport2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBoxImport3 = New System.Windows.Forms.TextBox()
        Me.txtBoxImport2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnDefaults = New System.Windows.Forms.Button()
        Me.btnBrowseImport = New System.Windows.Forms.Button()
        Me.txtBoxImport = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TimeDoneCheckbox)
        Me.GroupBox1.Controls.Add(Me.CountdownCheckbox)
        Me.GroupBox1.Controls.Add(Me.MinuteCheckbox)
        Me.GroupBox1.Font = New System.Drawing.Font("Venus Rising", 9.749999!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 128)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sounds"
        '
        'TimeDoneCheckbox
        '
        Me.TimeDoneCheckbox.Checked = True
        Me.TimeDoneCheckbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TimeDoneCheckbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TimeDoneCheckbox.Font = New System.Drawing.Font("Venus Rising", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeDoneCheckbox.Location = New System.Drawing.Point(16, 88)
        Me.TimeDoneCheckbox.Name = "TimeDoneCheckbox"
        Me.TimeDoneCheckbox.Size = New System.Drawing.Size(208, 24)
        Me.TimeDoneCheckbox.TabIndex = 3
        Me.TimeDoneCheckbox.Text = " Time Done Sound"
        '
        'CountdownCheckbox
        '
        Me.CountdownCheckbox.Checked = True
        Me.CountdownCheckbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CountdownCheckbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CountdownCheckbox.Font = New System.Drawing.Font("Venus Rising", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountdownCheckbox.Location = New System.Drawing.Point(16, 56)
        Me.CountdownCheckbox.Name = "CountdownCheckbox"
        Me.CountdownCheckbox.Size = New System.Drawing.Size(224, 24)
        Me.CountdownCheckbox.TabIndex = 2
        Me.CountdownCheckbox.Text = " Countdown Sound"
        '
        'MinuteCheckbox
        '
        Me.MinuteCheckbox.Checked = True
        Me.MinuteCheckbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MinuteCheckbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinuteCheckbox.Font = New System.Drawing.Font("Venus Rising", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinuteCheckbox.Location = New System.Drawing.Point(16, 24)
        Me.MinuteCheckbox.Name = "MinuteCheckbox"
        Me.MinuteCheckbox.Size = New System.Drawing.Size(176, 24)
        Me.MinuteCheckbox.TabIndex = 0
        Me.MinuteCheckbox.Text = " Minute Sound"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "** Check mark = ON"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Venus Rising", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(264, 272)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(72, 23)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "EXIT"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(328, 240)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Font = New System.Drawing.Font("Venus Rising", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(320, 214)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnBrowseImport3)
        Me.TabPage2.Controls.Add(Me.btnBrowseImport2)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.txtBoxImport3)
        Me.TabPage2.Controls.Add(Me.txtBoxImport2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.btnDefaults)
        Me.TabPage2.Controls.Add(Me.btnBrowseImport)
        Me.TabPage2.Controls.Add(Me.txtBoxImport)
        Me.TabPage2.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(320, 214)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Import"
        '
        'btnBrowseImport3
        '
        Me.btnBrowseImport3.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseImport3.Location = New System.Drawing.Point(232, 136)
        Me.btnBrowseImport3.Name = "btnBrowseImport3"
        Me.btnBrowseImport3.Size = New System.Drawing.Size(64, 23)
        Me.btnBrowseImport3.TabIndex = 10
        Me.btnBrowseImport3.Text = "Browse"
        '
        'btnBrowseImport2
        '
        Me.btnBrowseImport2.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseImport2.Location = New System.Drawing.Point(232, 80)
        Me.btnBrowseImport2.Name = "btnBrowseImport2"
        Me.btnBrowseImport2.Size = New System.Drawing.Size(64, 23)
        Me.btnBrowseImport2.TabIndex = 9
        Me.btnBrowseImport2.Text = "Browse"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Import Time Done Sound :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBoxImport3
        '
        Me.txtBoxImport3.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBoxImport3.Location = New System.Drawing.Point(16, 136)
        Me.txtBoxImport3.Name = "txtBoxImport3"
        Me.txtBoxImport3.ReadOnly = True
        Me.txtBoxImport3.Size = New System.Drawing.Size(208, 23)
        Me.txtBoxImport3.TabIndex = 7
        Me.txtBoxImport3.Text = ""
        '
        'txtBoxImport2
        '
        Me.txtBoxImport2.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBoxImport2.Location = New System.Drawing.Point(16, 80)
        Me.txtBoxImport2.Name = "txtBoxImport2"
        Me.txtBoxImport2.ReadOnly = True
        Me.txtBoxImport2.Size = New System.Drawing.Size(208, 23)
        Me.txtBoxImport2.TabIndex = 6
        Me.txtBoxImport2.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Import Countdown Sound :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Import Minute Sound :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDefaults
        '
        Me.btnDefaults.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDefaults.Location = New System.Drawing.Point(120, 176)
        Me.btnDefaults.Name = "btnDefaults"
        Me.btnDefaults.Size = New System.Drawing.Size(104, 23)
        Me.btnDefaults.TabIndex = 2
        Me.btnDefaults.Text = "Reset Defaults"
        '
        'btnBrowseImport
        '
        Me.btnBrowseImport.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseImport.Location = New System.Drawing.Point(232, 32)
        Me.btnBrowseImport.Name = "btnBrowseImport"
        Me.btnBrowseImport.Size = New System.Drawing.Size(64, 23)
        Me.btnBrowseImport.TabIndex = 1
        Me.btnBrowseImport.Text = "Browse"
        '
        'txtBoxImport
        '
        Me.txtBoxImport.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBoxImport.Location = New System.Drawing.Point(16, 32)
        Me.txtBoxImport.Name = "txtBoxImport"
        Me.txtBoxImport.ReadOnly = True
        Me.txtBoxImport.Size = New System.Drawing.Size(208, 23)
        Me.txtBoxImport.TabIndex = 0
        Me.txtBoxImport.Text = ""
        '
        'config
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(352, 310)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnExit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "config"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = ".NET Timer Configuration"
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
