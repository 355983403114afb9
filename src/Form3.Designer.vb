Partial Class Form3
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
        Me.hScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.comboBox1 = New System.Windows.Forms.ComboBox()
        Me.comboBox2 = New System.Windows.Forms.ComboBox()
        Me.domainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.statusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.listBox1 = New System.Windows.Forms.ListBox()
        Me.domainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.domainUpDown3 = New System.Windows.Forms.DomainUpDown()
        Me.listBox2 = New System.Windows.Forms.ListBox()
        Me.checkBox1 = New System.Windows.Forms.CheckBox()
        Me.listBox3 = New System.Windows.Forms.ListBox()
        Me.button1 = New System.Windows.Forms.Button()
        Me.comboBox3 = New System.Windows.Forms.ComboBox()
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.radioButton1 = New System.Windows.Forms.RadioButton()
        Me.richTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.toolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.statusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.components = New System.ComponentModel.Container()
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.splitter1 = New System.Windows.Forms.Splitter()
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.checkedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'hScrollBar1
        '
        Me.hScrollBar1.Location = New System.Drawing.Point(93, 11)
        Me.hScrollBar1.Name = "hScrollBar1"
        Me.hScrollBar1.Size = New System.Drawing.Size(80, 17)
        Me.hScrollBar1.TabIndex = 38
        '
        'comboBox1
        '
        Me.comboBox1.FormattingEnabled = True
        Me.comboBox1.Location = New System.Drawing.Point(106, 140)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(121, 21)
        Me.comboBox1.TabIndex = 39
        '
        'comboBox2
        '
        Me.comboBox2.FormattingEnabled = True
        Me.comboBox2.Location = New System.Drawing.Point(65, 140)
        Me.comboBox2.Name = "comboBox2"
        Me.comboBox2.Size = New System.Drawing.Size(121, 21)
        Me.comboBox2.TabIndex = 40
        '
        'domainUpDown1
        '
        Me.domainUpDown1.Location = New System.Drawing.Point(74, 38)
        Me.domainUpDown1.Name = "domainUpDown1"
        Me.domainUpDown1.Size = New System.Drawing.Size(120, 20)
        Me.domainUpDown1.TabIndex = 41
        Me.domainUpDown1.Text = "domainUpDown1"
        '
        'statusStrip1
        '
        Me.statusStrip1.Location = New System.Drawing.Point(57, 9)
        Me.statusStrip1.Name = "statusStrip1"
        Me.statusStrip1.Size = New System.Drawing.Size(284, 22)
        Me.statusStrip1.TabIndex = 42
        Me.statusStrip1.Text = "statusStrip1"
        '
        'listBox1
        '
        Me.listBox1.FormattingEnabled = True
        Me.listBox1.Location = New System.Drawing.Point(188, 118)
        Me.listBox1.Name = "listBox1"
        Me.listBox1.Size = New System.Drawing.Size(120, 95)
        Me.listBox1.TabIndex = 43
        '
        'domainUpDown2
        '
        Me.domainUpDown2.Location = New System.Drawing.Point(122, 168)
        Me.domainUpDown2.Name = "domainUpDown2"
        Me.domainUpDown2.Size = New System.Drawing.Size(120, 20)
        Me.domainUpDown2.TabIndex = 44
        Me.domainUpDown2.Text = "domainUpDown2"
        '
        'domainUpDown3
        '
        Me.domainUpDown3.Location = New System.Drawing.Point(146, 9)
        Me.domainUpDown3.Name = "domainUpDown3"
        Me.domainUpDown3.Size = New System.Drawing.Size(120, 20)
        Me.domainUpDown3.TabIndex = 45
        Me.domainUpDown3.Text = "domainUpDown3"
        '
        'listBox2
        '
        Me.listBox2.FormattingEnabled = True
        Me.listBox2.Location = New System.Drawing.Point(51, 117)
        Me.listBox2.Name = "listBox2"
        Me.listBox2.Size = New System.Drawing.Size(120, 95)
        Me.listBox2.TabIndex = 46
        '
        'checkBox1
        '
        Me.checkBox1.AutoSize = True
        Me.checkBox1.Location = New System.Drawing.Point(171, 188)
        Me.checkBox1.Name = "checkBox1"
        Me.checkBox1.Size = New System.Drawing.Size(80, 17)
        Me.checkBox1.TabIndex = 47
        Me.checkBox1.Text = "checkBox1"
        Me.checkBox1.UseVisualStyleBackColor = True
        '
        'listBox3
        '
        Me.listBox3.FormattingEnabled = True
        Me.listBox3.Location = New System.Drawing.Point(70, 143)
        Me.listBox3.Name = "listBox3"
        Me.listBox3.Size = New System.Drawing.Size(120, 95)
        Me.listBox3.TabIndex = 48
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(42, 167)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(75, 23)
        Me.button1.TabIndex = 49
        Me.button1.Text = "button1"
        Me.button1.UseVisualStyleBackColor = True
        '
        'comboBox3
        '
        Me.comboBox3.FormattingEnabled = True
        Me.comboBox3.Location = New System.Drawing.Point(43, 25)
        Me.comboBox3.Name = "comboBox3"
        Me.comboBox3.Size = New System.Drawing.Size(121, 21)
        Me.comboBox3.TabIndex = 50
        '
        'toolStrip1
        '
        Me.toolStrip1.Location = New System.Drawing.Point(154, 64)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.Size = New System.Drawing.Size(284, 25)
        Me.toolStrip1.TabIndex = 51
        Me.toolStrip1.Text = "toolStrip1"
        '
        'radioButton1
        '
        Me.radioButton1.AutoSize = True
        Me.radioButton1.Location = New System.Drawing.Point(82, 71)
        Me.radioButton1.Name = "radioButton1"
        Me.radioButton1.Size = New System.Drawing.Size(85, 17)
        Me.radioButton1.TabIndex = 52
        Me.radioButton1.TabStop = True
        Me.radioButton1.Text = "radioButton1"
        Me.radioButton1.UseVisualStyleBackColor = True
        '
        'richTextBox1
        '
        Me.richTextBox1.Location = New System.Drawing.Point(143, 99)
        Me.richTextBox1.Name = "richTextBox1"
        Me.richTextBox1.Size = New System.Drawing.Size(100, 96)
        Me.richTextBox1.TabIndex = 53
        Me.richTextBox1.Text = ""
        '
        'toolStrip2
        '
        Me.toolStrip2.Location = New System.Drawing.Point(125, 70)
        Me.toolStrip2.Name = "toolStrip2"
        Me.toolStrip2.Size = New System.Drawing.Size(284, 25)
        Me.toolStrip2.TabIndex = 54
        Me.toolStrip2.Text = "toolStrip2"
        '
        'statusStrip2
        '
        Me.statusStrip2.Location = New System.Drawing.Point(23, 56)
        Me.statusStrip2.Name = "statusStrip2"
        Me.statusStrip2.Size = New System.Drawing.Size(284, 22)
        Me.statusStrip2.TabIndex = 55
        Me.statusStrip2.Text = "statusStrip2"
        '
        'splitter1
        '
        Me.splitter1.Location = New System.Drawing.Point(147, 2)
        Me.splitter1.Name = "splitter1"
        Me.splitter1.Size = New System.Drawing.Size(3, 68)
        Me.splitter1.TabIndex = 56
        Me.splitter1.TabStop = False
        '
        'menuStrip1
        '
        Me.menuStrip1.Location = New System.Drawing.Point(55, 22)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.menuStrip1.TabIndex = 57
        Me.menuStrip1.Text = "menuStrip1"
        '
        'checkedListBox1
        '
        Me.checkedListBox1.FormattingEnabled = True
        Me.checkedListBox1.Location = New System.Drawing.Point(94, 151)
        Me.checkedListBox1.Name = "checkedListBox1"
        Me.checkedListBox1.Size = New System.Drawing.Size(120, 94)
        Me.checkedListBox1.TabIndex = 58
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New System.Drawing.Point(4, 95)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.pictureBox1.TabIndex = 59
        Me.pictureBox1.TabStop = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.hScrollBar1)
        Me.Controls.Add(Me.comboBox1)
        Me.Controls.Add(Me.comboBox2)
        Me.Controls.Add(Me.domainUpDown1)
        Me.Controls.Add(Me.statusStrip1)
        Me.Controls.Add(Me.listBox1)
        Me.Controls.Add(Me.domainUpDown2)
        Me.Controls.Add(Me.domainUpDown3)
        Me.Controls.Add(Me.listBox2)
        Me.Controls.Add(Me.checkBox1)
        Me.Controls.Add(Me.listBox3)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.comboBox3)
        Me.Controls.Add(Me.toolStrip1)
        Me.Controls.Add(Me.radioButton1)
        Me.Controls.Add(Me.richTextBox1)
        Me.Controls.Add(Me.toolStrip2)
        Me.Controls.Add(Me.statusStrip2)
        Me.Controls.Add(Me.splitter1)
        Me.Controls.Add(Me.menuStrip1)
        Me.MainMenuStrip = Me.menuStrip1
        Me.Controls.Add(Me.checkedListBox1)
        Me.Controls.Add(Me.pictureBox1)
        Me.Name = "Form3"
        Me.Text = "Form3"
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private hScrollBar1 As System.Windows.Forms.HScrollBar
    Private comboBox1 As System.Windows.Forms.ComboBox
    Private comboBox2 As System.Windows.Forms.ComboBox
    Private domainUpDown1 As System.Windows.Forms.DomainUpDown
    Private statusStrip1 As System.Windows.Forms.StatusStrip
    Private listBox1 As System.Windows.Forms.ListBox
    Private domainUpDown2 As System.Windows.Forms.DomainUpDown
    Private domainUpDown3 As System.Windows.Forms.DomainUpDown
    Private listBox2 As System.Windows.Forms.ListBox
    Private checkBox1 As System.Windows.Forms.CheckBox
    Private listBox3 As System.Windows.Forms.ListBox
    Private button1 As System.Windows.Forms.Button
    Private comboBox3 As System.Windows.Forms.ComboBox
    Private toolStrip1 As System.Windows.Forms.ToolStrip
    Private radioButton1 As System.Windows.Forms.RadioButton
    Private richTextBox1 As System.Windows.Forms.RichTextBox
    Private toolStrip2 As System.Windows.Forms.ToolStrip
    Private statusStrip2 As System.Windows.Forms.StatusStrip
    Private timer1 As System.Windows.Forms.Timer
    Private splitter1 As System.Windows.Forms.Splitter
    Private menuStrip1 As System.Windows.Forms.MenuStrip
    Private checkedListBox1 As System.Windows.Forms.CheckedListBox
    Private pictureBox1 As System.Windows.Forms.PictureBox
End Class
