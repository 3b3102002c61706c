<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BoxCustomSB1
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
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.Label73 = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.Button21 = New System.Windows.Forms.Button
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Label59 = New System.Windows.Forms.Label
        Me.Panel22.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Gray
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.TextBox20)
        Me.Panel22.Controls.Add(Me.Label78)
        Me.Panel22.Controls.Add(Me.Label77)
        Me.Panel22.Controls.Add(Me.NumericUpDown3)
        Me.Panel22.Controls.Add(Me.Label76)
        Me.Panel22.Controls.Add(Me.Label75)
        Me.Panel22.Controls.Add(Me.RadioButton26)
        Me.Panel22.Controls.Add(Me.RadioButton25)
        Me.Panel22.Controls.Add(Me.RadioButton24)
        Me.Panel22.Controls.Add(Me.Label73)
        Me.Panel22.Controls.Add(Me.Button22)
        Me.Panel22.Controls.Add(Me.Label60)
        Me.Panel22.Controls.Add(Me.Button21)
        Me.Panel22.Controls.Add(Me.Panel25)
        Me.Panel22.Controls.Add(Me.Label71)
        Me.Panel22.Controls.Add(Me.ListBox4)
        Me.Panel22.Controls.Add(Me.Button53)
        Me.Panel22.Controls.Add(Me.Button49)
        Me.Panel22.Controls.Add(Me.Label72)
        Me.Panel22.Controls.Add(Me.Label65)
        Me.Panel22.Controls.Add(Me.Label64)
        Me.Panel22.Controls.Add(Me.TextBox18)
        Me.Panel22.Controls.Add(Me.TextBox17)
        Me.Panel22.Controls.Add(Me.RadioButton20)
        Me.Panel22.Controls.Add(Me.RadioButton19)
        Me.Panel22.Controls.Add(Me.RadioButton17)
        Me.Panel22.Controls.Add(Me.RadioButton16)
        Me.Panel22.Controls.Add(Me.RadioButton15)
        Me.Panel22.Controls.Add(Me.Panel24)
        Me.Panel22.Controls.Add(Me.Button50)
        Me.Panel22.Controls.Add(Me.Button51)
        Me.Panel22.Controls.Add(Me.Button52)
        Me.Panel22.Controls.Add(Me.Button45)
        Me.Panel22.Controls.Add(Me.Button46)
        Me.Panel22.Controls.Add(Me.Button47)
        Me.Panel22.Controls.Add(Me.Button48)
        Me.Panel22.Controls.Add(Me.Button41)
        Me.Panel22.Controls.Add(Me.Button42)
        Me.Panel22.Controls.Add(Me.Button43)
        Me.Panel22.Controls.Add(Me.Button44)
        Me.Panel22.Controls.Add(Me.Button40)
        Me.Panel22.Controls.Add(Me.Button39)
        Me.Panel22.Controls.Add(Me.Button38)
        Me.Panel22.Controls.Add(Me.Button37)
        Me.Panel22.Controls.Add(Me.Label59)
        Me.Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(807, 499)
        Me.Panel22.TabIndex = 20
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(126, 388)
        Me.TextBox20.MaxLength = 12
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(119, 20)
        Me.TextBox20.TabIndex = 58
        Me.TextBox20.Text = "SMARTBASIC"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(14, 390)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(109, 16)
        Me.Label78.TabIndex = 57
        Me.Label78.Text = "Volume Name:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(164, 445)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(45, 13)
        Me.Label77.TabIndex = 56
        Me.Label77.Text = "Block(s)"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown3.Location = New System.Drawing.Point(129, 443)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(30, 16)
        Me.NumericUpDown3.TabIndex = 55
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(14, 443)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(109, 16)
        Me.Label76.TabIndex = 54
        Me.Label76.Text = "Directory Size:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(14, 417)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(77, 16)
        Me.Label75.TabIndex = 53
        Me.Label75.Text = "Disk Size:"
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Checked = True
        Me.RadioButton26.Location = New System.Drawing.Point(206, 417)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton26.TabIndex = 52
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "1.44 M"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(153, 417)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton25.TabIndex = 51
        Me.RadioButton25.Text = "720k"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(102, 417)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton24.TabIndex = 50
        Me.RadioButton24.Text = "160k"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Gray
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(506, 172)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(47, 13)
        Me.Label73.TabIndex = 49
        Me.Label73.Text = "Remove"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button22.FlatAppearance.BorderSize = 2
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Black
        Me.Button22.Location = New System.Drawing.Point(511, 188)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(36, 33)
        Me.Button22.TabIndex = 48
        Me.Button22.Text = ">"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Gray
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(514, 115)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(26, 13)
        Me.Label60.TabIndex = 47
        Me.Label60.Text = "Add"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button21.FlatAppearance.BorderSize = 2
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.Location = New System.Drawing.Point(511, 131)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(36, 33)
        Me.Button21.TabIndex = 46
        Me.Button21.Text = "<"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Black
        Me.Panel25.Controls.Add(Me.ListBox3)
        Me.Panel25.Controls.Add(Me.Label66)
        Me.Panel25.Controls.Add(Me.TextBox19)
        Me.Panel25.Controls.Add(Me.Label68)
        Me.Panel25.Location = New System.Drawing.Point(553, -1)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(252, 498)
        Me.Panel25.TabIndex = 45
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(18, 31)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(220, 290)
        Me.ListBox3.TabIndex = 40
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(15, 11)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(173, 16)
        Me.Label66.TabIndex = 34
        Me.Label66.Text = "Select Patches to Apply"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(18, 348)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(220, 140)
        Me.TextBox19.TabIndex = 41
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(15, 328)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(87, 16)
        Me.Label68.TabIndex = 42
        Me.Label68.Text = "Description"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(294, 11)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(122, 16)
        Me.Label71.TabIndex = 44
        Me.Label71.Text = "Applied Patches"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(295, 30)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(208, 433)
        Me.ListBox4.TabIndex = 43
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(304, 469)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(75, 23)
        Me.Button53.TabIndex = 39
        Me.Button53.Text = "Cancel"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(416, 469)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(75, 23)
        Me.Button49.TabIndex = 38
        Me.Button49.Text = "Create"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(91, 132)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(92, 20)
        Me.Label72.TabIndex = 36
        Me.Label72.Text = "Text Mode"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(164, 356)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(57, 16)
        Me.Label65.TabIndex = 30
        Me.Label65.Text = "Cursor:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(35, 356)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(61, 16)
        Me.Label64.TabIndex = 29
        Me.Label64.Text = "Prompt:"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(228, 352)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(20, 20)
        Me.TextBox18.TabIndex = 28
        Me.TextBox18.Text = "_"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(100, 352)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(20, 20)
        Me.TextBox17.TabIndex = 27
        Me.TextBox17.Text = "]"
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(17, 87)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(121, 17)
        Me.RadioButton20.TabIndex = 26
        Me.RadioButton20.Text = "Inverse Background"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(17, 71)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(84, 17)
        Me.RadioButton19.TabIndex = 25
        Me.RadioButton19.Text = "Inverse Text"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(17, 39)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton17.TabIndex = 23
        Me.RadioButton17.Text = "Normal Text"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(17, 55)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton16.TabIndex = 22
        Me.RadioButton16.Text = "Background"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(17, 103)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton15.TabIndex = 21
        Me.RadioButton15.Text = "Border"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Black
        Me.Panel24.Controls.Add(Me.Panel23)
        Me.Panel24.Location = New System.Drawing.Point(17, 152)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(259, 194)
        Me.Panel24.TabIndex = 20
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Black
        Me.Panel23.Controls.Add(Me.Label63)
        Me.Panel23.Controls.Add(Me.Label62)
        Me.Panel23.Controls.Add(Me.Label61)
        Me.Panel23.Controls.Add(Me.Label58)
        Me.Panel23.Controls.Add(Me.Label57)
        Me.Panel23.Location = New System.Drawing.Point(13, 6)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(233, 182)
        Me.Panel23.TabIndex = 1
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(30, 159)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(13, 13)
        Me.Label63.TabIndex = 4
        Me.Label63.Text = "_"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Black
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(46, 66)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(123, 16)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "This is Normal Text"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(46, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(123, 16)
        Me.Label61.TabIndex = 2
        Me.Label61.Text = "This is Inverse Text"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(19, 158)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(10, 13)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "]"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(39, 4)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(143, 16)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "Coleco SmartBasic 1.0"
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Button50.Location = New System.Drawing.Point(248, 93)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(23, 23)
        Me.Button50.TabIndex = 17
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button51.Location = New System.Drawing.Point(222, 93)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(23, 23)
        Me.Button51.TabIndex = 16
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.Button52.Location = New System.Drawing.Point(197, 93)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(23, 23)
        Me.Button52.TabIndex = 15
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.Button45.Location = New System.Drawing.Point(172, 93)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(23, 23)
        Me.Button45.TabIndex = 14
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Button46.Location = New System.Drawing.Point(146, 93)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(23, 23)
        Me.Button46.TabIndex = 13
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button47.Location = New System.Drawing.Point(248, 66)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(23, 23)
        Me.Button47.TabIndex = 12
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Button48.Location = New System.Drawing.Point(222, 66)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(23, 23)
        Me.Button48.TabIndex = 11
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Button41.Location = New System.Drawing.Point(197, 66)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(23, 23)
        Me.Button41.TabIndex = 10
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button42.Location = New System.Drawing.Point(172, 66)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(23, 23)
        Me.Button42.TabIndex = 9
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button43.Location = New System.Drawing.Point(146, 66)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(23, 23)
        Me.Button43.TabIndex = 8
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Button44.Location = New System.Drawing.Point(248, 39)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(23, 23)
        Me.Button44.TabIndex = 7
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Button40.Location = New System.Drawing.Point(222, 39)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(23, 23)
        Me.Button40.TabIndex = 6
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Button39.Location = New System.Drawing.Point(196, 39)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(23, 23)
        Me.Button39.TabIndex = 5
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Button38.Location = New System.Drawing.Point(171, 39)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(23, 23)
        Me.Button38.TabIndex = 4
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Black
        Me.Button37.Location = New System.Drawing.Point(146, 39)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(23, 23)
        Me.Button37.TabIndex = 3
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Gold
        Me.Label59.Location = New System.Drawing.Point(11, 13)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(131, 20)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Choose Colors:"
        '
        'BoxCustomSB1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(801, 499)
        Me.Controls.Add(Me.Panel22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "BoxCustomSB1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Custom SmartBasic 1.0"
        Me.TopMost = True
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Label59 As System.Windows.Forms.Label
End Class
