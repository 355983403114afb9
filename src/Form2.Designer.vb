Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.button1 = New System.Windows.Forms.Button()
        Me.splitter1 = New System.Windows.Forms.Splitter()
        Me.checkedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.statusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.checkedListBox2 = New System.Windows.Forms.CheckedListBox()
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.dateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.splitter2 = New System.Windows.Forms.Splitter()
        Me.listBox1 = New System.Windows.Forms.ListBox()
        Me.textBox3 = New System.Windows.Forms.TextBox()
        Me.checkedListBox3 = New System.Windows.Forms.CheckedListBox()
        Me.toolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.progressBar1 = New System.Windows.Forms.ProgressBar()
        Me.checkBox1 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'toolStrip1
        '
        Me.toolStrip1.Location = New System.Drawing.Point(80, 168)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.Size = New System.Drawing.Size(284, 25)
        Me.toolStrip1.TabIndex = 20
        Me.toolStrip1.Text = "toolStrip1"
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(191, 15)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(75, 23)
        Me.button1.TabIndex = 21
        Me.button1.Text = "button1"
        Me.button1.UseVisualStyleBackColor = True
        '
        'splitter1
        '
        Me.splitter1.Location = New System.Drawing.Point(14, 188)
        Me.splitter1.Name = "splitter1"
        Me.splitter1.Size = New System.Drawing.Size(3, 68)
        Me.splitter1.TabIndex = 22
        Me.splitter1.TabStop = False
        '
        'checkedListBox1
        '
        Me.checkedListBox1.FormattingEnabled = True
        Me.checkedListBox1.Location = New System.Drawing.Point(131, 160)
        Me.checkedListBox1.Name = "checkedListBox1"
        Me.checkedListBox1.Size = New System.Drawing.Size(120, 94)
        Me.checkedListBox1.TabIndex = 23
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(35, 70)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(100, 20)
        Me.textBox1.TabIndex = 24
        '
        'statusStrip1
        '
        Me.statusStrip1.Location = New System.Drawing.Point(66, 50)
        Me.statusStrip1.Name = "statusStrip1"
        Me.statusStrip1.Size = New System.Drawing.Size(284, 22)
        Me.statusStrip1.TabIndex = 25
        Me.statusStrip1.Text = "statusStrip1"
        '
        'checkedListBox2
        '
        Me.checkedListBox2.FormattingEnabled = True
        Me.checkedListBox2.Location = New System.Drawing.Point(110, 98)
        Me.checkedListBox2.Name = "checkedListBox2"
        Me.checkedListBox2.Size = New System.Drawing.Size(120, 94)
        Me.checkedListBox2.TabIndex = 26
        '
        'menuStrip1
        '
        Me.menuStrip1.Location = New System.Drawing.Point(186, 156)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.menuStrip1.TabIndex = 27
        Me.menuStrip1.Text = "menuStrip1"
        '
        'dateTimePicker1
        '
        Me.dateTimePicker1.Location = New System.Drawing.Point(85, 74)
        Me.dateTimePicker1.Name = "dateTimePicker1"
        Me.dateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.dateTimePicker1.TabIndex = 28
        '
        'groupBox1
        '
        Me.groupBox1.Location = New System.Drawing.Point(148, 47)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(200, 100)
        Me.groupBox1.TabIndex = 29
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "groupBox1"
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(56, 122)
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(100, 20)
        Me.textBox2.TabIndex = 30
        '
        'splitter2
        '
        Me.splitter2.Location = New System.Drawing.Point(178, 61)
        Me.splitter2.Name = "splitter2"
        Me.splitter2.Size = New System.Drawing.Size(3, 68)
        Me.splitter2.TabIndex = 31
        Me.splitter2.TabStop = False
        '
        'listBox1
        '
        Me.listBox1.FormattingEnabled = True
        Me.listBox1.Location = New System.Drawing.Point(78, 131)
        Me.listBox1.Name = "listBox1"
        Me.listBox1.Size = New System.Drawing.Size(120, 95)
        Me.listBox1.TabIndex = 32
        '
        'textBox3
        '
        Me.textBox3.Location = New System.Drawing.Point(187, 130)
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New System.Drawing.Size(100, 20)
        Me.textBox3.TabIndex = 33
        '
        'checkedListBox3
        '
        Me.checkedListBox3.FormattingEnabled = True
        Me.checkedListBox3.Location = New System.Drawing.Point(40, 146)
        Me.checkedListBox3.Name = "checkedListBox3"
        Me.checkedListBox3.Size = New System.Drawing.Size(120, 94)
        Me.checkedListBox3.TabIndex = 34
        '
        'toolStrip2
        '
        Me.toolStrip2.Location = New System.Drawing.Point(34, 156)
        Me.toolStrip2.Name = "toolStrip2"
        Me.toolStrip2.Size = New System.Drawing.Size(284, 25)
        Me.toolStrip2.TabIndex = 35
        Me.toolStrip2.Text = "toolStrip2"
        '
        'progressBar1
        '
        Me.progressBar1.Location = New System.Drawing.Point(177, 58)
        Me.progressBar1.Name = "progressBar1"
        Me.progressBar1.Size = New System.Drawing.Size(100, 23)
        Me.progressBar1.TabIndex = 36
        '
        'checkBox1
        '
        Me.checkBox1.AutoSize = True
        Me.checkBox1.Location = New System.Drawing.Point(185, 178)
        Me.checkBox1.Name = "checkBox1"
        Me.checkBox1.Size = New System.Drawing.Size(80, 17)
        Me.checkBox1.TabIndex = 37
        Me.checkBox1.Text = "checkBox1"
        Me.checkBox1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.toolStrip1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.splitter1)
        Me.Controls.Add(Me.checkedListBox1)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.statusStrip1)
        Me.Controls.Add(Me.checkedListBox2)
        Me.Controls.Add(Me.menuStrip1)
        Me.MainMenuStrip = Me.menuStrip1
        Me.Controls.Add(Me.dateTimePicker1)
        Me.Controls.Add(Me.groupBox1)
        Me.groupBox1.ResumeLayout(False)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.splitter2)
        Me.Controls.Add(Me.listBox1)
        Me.Controls.Add(Me.textBox3)
        Me.Controls.Add(Me.checkedListBox3)
        Me.Controls.Add(Me.toolStrip2)
        Me.Controls.Add(Me.progressBar1)
        Me.Controls.Add(Me.checkBox1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private toolStrip1 As System.Windows.Forms.ToolStrip
    Private button1 As System.Windows.Forms.Button
    Private splitter1 As System.Windows.Forms.Splitter
    Private checkedListBox1 As System.Windows.Forms.CheckedListBox
    Private textBox1 As System.Windows.Forms.TextBox
    Private statusStrip1 As System.Windows.Forms.StatusStrip
    Private checkedListBox2 As System.Windows.Forms.CheckedListBox
    Private menuStrip1 As System.Windows.Forms.MenuStrip
    Private dateTimePicker1 As System.Windows.Forms.DateTimePicker
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private textBox2 As System.Windows.Forms.TextBox
    Private splitter2 As System.Windows.Forms.Splitter
    Private listBox1 As System.Windows.Forms.ListBox
    Private textBox3 As System.Windows.Forms.TextBox
    Private checkedListBox3 As System.Windows.Forms.CheckedListBox
    Private toolStrip2 As System.Windows.Forms.ToolStrip
    Private progressBar1 As System.Windows.Forms.ProgressBar
    Private checkBox1 As System.Windows.Forms.CheckBox
End Class
