Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox8.Location = New System.Drawing.Point(177, 187)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox8.TabIndex = 26
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox9.Location = New System.Drawing.Point(115, 187)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox9.TabIndex = 25
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox4.Location = New System.Drawing.Point(240, 141)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox4.TabIndex = 24
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox5.Location = New System.Drawing.Point(177, 141)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox5.TabIndex = 23
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox6.Location = New System.Drawing.Point(115, 141)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox6.TabIndex = 22
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox3.Location = New System.Drawing.Point(240, 96)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox3.TabIndex = 21
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox2.Location = New System.Drawing.Point(177, 96)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox2.TabIndex = 20
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox1.Location = New System.Drawing.Point(115, 96)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox1.TabIndex = 19
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(239, 71)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 13)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "Reel-3"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(176, 71)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 13)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "Reel-2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(115, 71)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Reel-1"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(50, 90)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 31)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "X"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(521, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(305, 42)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Reel Stop Setup"
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Black
        Me.PictureBox16.Location = New System.Drawing.Point(114, 557)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(172, 1)
        Me.PictureBox16.TabIndex = 15
        Me.PictureBox16.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(40, 415)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 11
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(40, 463)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 10
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(40, 511)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 9
        Me.PictureBox15.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(40, 271)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 8
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(40, 319)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 7
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(40, 367)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 6
        Me.PictureBox12.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(40, 223)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 5
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(40, 175)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 4
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(40, 127)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(21, 56)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(487, 542)
        Me.PictureBox17.TabIndex = 49
        Me.PictureBox17.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.Button74)
        Me.TabPage3.Controls.Add(Me.Button73)
        Me.TabPage3.Controls.Add(Me.Button72)
        Me.TabPage3.Controls.Add(Me.Button71)
        Me.TabPage3.Controls.Add(Me.Button70)
        Me.TabPage3.Controls.Add(Me.Button69)
        Me.TabPage3.Controls.Add(Me.Button68)
        Me.TabPage3.Controls.Add(Me.Button67)
        Me.TabPage3.Controls.Add(Me.Button66)
        Me.TabPage3.Controls.Add(Me.Button65)
        Me.TabPage3.Controls.Add(Me.Button53)
        Me.TabPage3.Controls.Add(Me.Button52)
        Me.TabPage3.Controls.Add(Me.Button51)
        Me.TabPage3.Controls.Add(Me.Button50)
        Me.TabPage3.Controls.Add(Me.Button49)
        Me.TabPage3.Controls.Add(Me.CheckBox15)
        Me.TabPage3.Controls.Add(Me.CheckBox16)
        Me.TabPage3.Controls.Add(Me.CheckBox17)
        Me.TabPage3.Controls.Add(Me.CheckBox18)
        Me.TabPage3.Controls.Add(Me.CheckBox11)
        Me.TabPage3.Controls.Add(Me.CheckBox12)
        Me.TabPage3.Controls.Add(Me.CheckBox13)
        Me.TabPage3.Controls.Add(Me.CheckBox14)
        Me.TabPage3.Controls.Add(Me.CheckBox7)
        Me.TabPage3.Controls.Add(Me.CheckBox8)
        Me.TabPage3.Controls.Add(Me.CheckBox9)
        Me.TabPage3.Controls.Add(Me.CheckBox10)
        Me.TabPage3.Controls.Add(Me.CheckBox5)
        Me.TabPage3.Controls.Add(Me.CheckBox6)
        Me.TabPage3.Controls.Add(Me.CheckBox4)
        Me.TabPage3.Controls.Add(Me.CheckBox3)
        Me.TabPage3.Controls.Add(Me.ComboBox158)
        Me.TabPage3.Controls.Add(Me.ComboBox159)
        Me.TabPage3.Controls.Add(Me.ComboBox160)
        Me.TabPage3.Controls.Add(Me.ComboBox161)
        Me.TabPage3.Controls.Add(Me.ComboBox154)
        Me.TabPage3.Controls.Add(Me.ComboBox155)
        Me.TabPage3.Controls.Add(Me.ComboBox156)
        Me.TabPage3.Controls.Add(Me.ComboBox157)
        Me.TabPage3.Controls.Add(Me.ComboBox150)
        Me.TabPage3.Controls.Add(Me.ComboBox151)
        Me.TabPage3.Controls.Add(Me.ComboBox152)
        Me.TabPage3.Controls.Add(Me.ComboBox153)
        Me.TabPage3.Controls.Add(Me.ComboBox149)
        Me.TabPage3.Controls.Add(Me.ComboBox148)
        Me.TabPage3.Controls.Add(Me.ComboBox147)
        Me.TabPage3.Controls.Add(Me.ComboBox146)
        Me.TabPage3.Controls.Add(Me.Label92)
        Me.TabPage3.Controls.Add(Me.Label89)
        Me.TabPage3.Controls.Add(Me.Label104)
        Me.TabPage3.Controls.Add(Me.Label105)
        Me.TabPage3.Controls.Add(Me.ComboBox137)
        Me.TabPage3.Controls.Add(Me.ComboBox138)
        Me.TabPage3.Controls.Add(Me.ComboBox139)
        Me.TabPage3.Controls.Add(Me.ComboBox140)
        Me.TabPage3.Controls.Add(Me.ComboBox141)
        Me.TabPage3.Controls.Add(Me.ComboBox142)
        Me.TabPage3.Controls.Add(Me.ComboBox143)
        Me.TabPage3.Controls.Add(Me.Label99)
        Me.TabPage3.Controls.Add(Me.Label100)
        Me.TabPage3.Controls.Add(Me.ComboBox129)
        Me.TabPage3.Controls.Add(Me.ComboBox130)
        Me.TabPage3.Controls.Add(Me.ComboBox131)
        Me.TabPage3.Controls.Add(Me.ComboBox132)
        Me.TabPage3.Controls.Add(Me.ComboBox133)
        Me.TabPage3.Controls.Add(Me.ComboBox134)
        Me.TabPage3.Controls.Add(Me.ComboBox135)
        Me.TabPage3.Controls.Add(Me.Label96)
        Me.TabPage3.Controls.Add(Me.Label97)
        Me.TabPage3.Controls.Add(Me.ComboBox122)
        Me.TabPage3.Controls.Add(Me.ComboBox123)
        Me.TabPage3.Controls.Add(Me.ComboBox124)
        Me.TabPage3.Controls.Add(Me.ComboBox125)
        Me.TabPage3.Controls.Add(Me.ComboBox126)
        Me.TabPage3.Controls.Add(Me.ComboBox127)
        Me.TabPage3.Controls.Add(Me.ComboBox128)
        Me.TabPage3.Controls.Add(Me.Label93)
        Me.TabPage3.Controls.Add(Me.Label94)
        Me.TabPage3.Controls.Add(Me.ComboBox115)
        Me.TabPage3.Controls.Add(Me.ComboBox116)
        Me.TabPage3.Controls.Add(Me.ComboBox117)
        Me.TabPage3.Controls.Add(Me.ComboBox118)
        Me.TabPage3.Controls.Add(Me.ComboBox119)
        Me.TabPage3.Controls.Add(Me.ComboBox120)
        Me.TabPage3.Controls.Add(Me.ComboBox121)
        Me.TabPage3.Controls.Add(Me.Label90)
        Me.TabPage3.Controls.Add(Me.Label91)
        Me.TabPage3.Controls.Add(Me.ComboBox108)
        Me.TabPage3.Controls.Add(Me.ComboBox109)
        Me.TabPage3.Controls.Add(Me.ComboBox110)
        Me.TabPage3.Controls.Add(Me.ComboBox111)
        Me.TabPage3.Controls.Add(Me.ComboBox112)
        Me.TabPage3.Controls.Add(Me.ComboBox113)
        Me.TabPage3.Controls.Add(Me.ComboBox114)
        Me.TabPage3.Controls.Add(Me.Label87)
        Me.TabPage3.Controls.Add(Me.Label88)
        Me.TabPage3.Controls.Add(Me.ComboBox101)
        Me.TabPage3.Controls.Add(Me.ComboBox102)
        Me.TabPage3.Controls.Add(Me.ComboBox103)
        Me.TabPage3.Controls.Add(Me.ComboBox104)
        Me.TabPage3.Controls.Add(Me.ComboBox105)
        Me.TabPage3.Controls.Add(Me.ComboBox106)
        Me.TabPage3.Controls.Add(Me.ComboBox107)
        Me.TabPage3.Controls.Add(Me.Label84)
        Me.TabPage3.Controls.Add(Me.Label85)
        Me.TabPage3.Controls.Add(Me.ComboBox94)
        Me.TabPage3.Controls.Add(Me.ComboBox95)
        Me.TabPage3.Controls.Add(Me.ComboBox96)
        Me.TabPage3.Controls.Add(Me.ComboBox97)
        Me.TabPage3.Controls.Add(Me.ComboBox98)
        Me.TabPage3.Controls.Add(Me.ComboBox99)
        Me.TabPage3.Controls.Add(Me.ComboBox100)
        Me.TabPage3.Controls.Add(Me.Label81)
        Me.TabPage3.Controls.Add(Me.Label82)
        Me.TabPage3.Controls.Add(Me.ComboBox87)
        Me.TabPage3.Controls.Add(Me.ComboBox88)
        Me.TabPage3.Controls.Add(Me.ComboBox89)
        Me.TabPage3.Controls.Add(Me.ComboBox90)
        Me.TabPage3.Controls.Add(Me.ComboBox91)
        Me.TabPage3.Controls.Add(Me.ComboBox92)
        Me.TabPage3.Controls.Add(Me.ComboBox93)
        Me.TabPage3.Controls.Add(Me.Label78)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.ComboBox80)
        Me.TabPage3.Controls.Add(Me.ComboBox81)
        Me.TabPage3.Controls.Add(Me.ComboBox82)
        Me.TabPage3.Controls.Add(Me.ComboBox83)
        Me.TabPage3.Controls.Add(Me.ComboBox84)
        Me.TabPage3.Controls.Add(Me.ComboBox85)
        Me.TabPage3.Controls.Add(Me.ComboBox86)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.ComboBox73)
        Me.TabPage3.Controls.Add(Me.ComboBox74)
        Me.TabPage3.Controls.Add(Me.ComboBox75)
        Me.TabPage3.Controls.Add(Me.ComboBox76)
        Me.TabPage3.Controls.Add(Me.ComboBox77)
        Me.TabPage3.Controls.Add(Me.ComboBox78)
        Me.TabPage3.Controls.Add(Me.ComboBox79)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.ComboBox66)
        Me.TabPage3.Controls.Add(Me.ComboBox67)
        Me.TabPage3.Controls.Add(Me.ComboBox68)
        Me.TabPage3.Controls.Add(Me.ComboBox69)
        Me.TabPage3.Controls.Add(Me.ComboBox70)
        Me.TabPage3.Controls.Add(Me.ComboBox71)
        Me.TabPage3.Controls.Add(Me.ComboBox72)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.ComboBox59)
        Me.TabPage3.Controls.Add(Me.ComboBox60)
        Me.TabPage3.Controls.Add(Me.ComboBox61)
        Me.TabPage3.Controls.Add(Me.ComboBox62)
        Me.TabPage3.Controls.Add(Me.ComboBox63)
        Me.TabPage3.Controls.Add(Me.ComboBox64)
        Me.TabPage3.Controls.Add(Me.ComboBox65)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.ComboBox52)
        Me.TabPage3.Controls.Add(Me.ComboBox53)
        Me.TabPage3.Controls.Add(Me.ComboBox54)
        Me.TabPage3.Controls.Add(Me.ComboBox55)
        Me.TabPage3.Controls.Add(Me.ComboBox56)
        Me.TabPage3.Controls.Add(Me.ComboBox57)
        Me.TabPage3.Controls.Add(Me.ComboBox58)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.ComboBox45)
        Me.TabPage3.Controls.Add(Me.ComboBox46)
        Me.TabPage3.Controls.Add(Me.ComboBox47)
        Me.TabPage3.Controls.Add(Me.ComboBox48)
        Me.TabPage3.Controls.Add(Me.ComboBox49)
        Me.TabPage3.Controls.Add(Me.ComboBox50)
        Me.TabPage3.Controls.Add(Me.ComboBox51)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.ComboBox38)
        Me.TabPage3.Controls.Add(Me.ComboBox39)
        Me.TabPage3.Controls.Add(Me.ComboBox40)
        Me.TabPage3.Controls.Add(Me.ComboBox41)
        Me.TabPage3.Controls.Add(Me.ComboBox42)
        Me.TabPage3.Controls.Add(Me.ComboBox43)
        Me.TabPage3.Controls.Add(Me.ComboBox44)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.ComboBox37)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.ComboBox36)
        Me.TabPage3.Controls.Add(Me.ComboBox35)
        Me.TabPage3.Controls.Add(Me.ComboBox34)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.ComboBox33)
        Me.TabPage3.Controls.Add(Me.ComboBox32)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.ComboBox31)
        Me.TabPage3.Controls.Add(Me.PictureBox26)
        Me.TabPage3.Controls.Add(Me.PictureBox25)
        Me.TabPage3.Controls.Add(Me.PictureBox24)
        Me.TabPage3.Controls.Add(Me.PictureBox23)
        Me.TabPage3.Controls.Add(Me.PictureBox22)
        Me.TabPage3.Controls.Add(Me.PictureBox21)
        Me.TabPage3.Controls.Add(Me.PictureBox20)
        Me.TabPage3.Controls.Add(Me.PictureBox19)
        Me.TabPage3.Controls.Add(Me.PictureBox18)
        Me.TabPage3.Controls.Add(Me.Button48)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(921, 649)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.Text = "Pay-Line Setup"
        '
        'Button74
        '
        Me.Button74.AutoSize = True
        Me.Button74.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button74.BackColor = System.Drawing.Color.Transparent
        Me.Button74.FlatAppearance.BorderSize = 0
        Me.Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button74.Location = New System.Drawing.Point(706, 594)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(31, 29)
        Me.Button74.TabIndex = 266
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.AutoSize = True
        Me.Button73.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button73.BackColor = System.Drawing.Color.Transparent
        Me.Button73.FlatAppearance.BorderSize = 0
        Me.Button73.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button73.Location = New System.Drawing.Point(706, 565)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(31, 29)
        Me.Button73.TabIndex = 265
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.AutoSize = True
        Me.Button72.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button72.BackColor = System.Drawing.Color.Transparent
        Me.Button72.FlatAppearance.BorderSize = 0
        Me.Button72.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button72.Location = New System.Drawing.Point(706, 534)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(31, 29)
        Me.Button72.TabIndex = 264
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.AutoSize = True
        Me.Button71.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button71.BackColor = System.Drawing.Color.Transparent
        Me.Button71.FlatAppearance.BorderSize = 0
        Me.Button71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button71.Location = New System.Drawing.Point(706, 505)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(31, 29)
        Me.Button71.TabIndex = 263
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.AutoSize = True
        Me.Button70.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button70.BackColor = System.Drawing.Color.Transparent
        Me.Button70.FlatAppearance.BorderSize = 0
        Me.Button70.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button70.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button70.Location = New System.Drawing.Point(706, 475)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(31, 29)
        Me.Button70.TabIndex = 262
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.AutoSize = True
        Me.Button69.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button69.BackColor = System.Drawing.Color.Transparent
        Me.Button69.FlatAppearance.BorderSize = 0
        Me.Button69.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button69.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button69.Location = New System.Drawing.Point(706, 445)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(31, 29)
        Me.Button69.TabIndex = 261
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.AutoSize = True
        Me.Button68.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button68.BackColor = System.Drawing.Color.Transparent
        Me.Button68.FlatAppearance.BorderSize = 0
        Me.Button68.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button68.Location = New System.Drawing.Point(706, 414)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(31, 29)
        Me.Button68.TabIndex = 260
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.AutoSize = True
        Me.Button67.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button67.BackColor = System.Drawing.Color.Transparent
        Me.Button67.FlatAppearance.BorderSize = 0
        Me.Button67.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button67.Location = New System.Drawing.Point(706, 384)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(31, 29)
        Me.Button67.TabIndex = 259
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.AutoSize = True
        Me.Button66.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button66.BackColor = System.Drawing.Color.Transparent
        Me.Button66.FlatAppearance.BorderSize = 0
        Me.Button66.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button66.Location = New System.Drawing.Point(706, 355)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(31, 29)
        Me.Button66.TabIndex = 258
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.AutoSize = True
        Me.Button65.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button65.BackColor = System.Drawing.Color.Transparent
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button65.Location = New System.Drawing.Point(706, 325)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(31, 29)
        Me.Button65.TabIndex = 257
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.AutoSize = True
        Me.Button53.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button53.BackColor = System.Drawing.Color.Transparent
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button53.Location = New System.Drawing.Point(706, 295)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(31, 29)
        Me.Button53.TabIndex = 256
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.AutoSize = True
        Me.Button52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button52.BackColor = System.Drawing.Color.Transparent
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button52.Location = New System.Drawing.Point(706, 265)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(31, 29)
        Me.Button52.TabIndex = 255
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.AutoSize = True
        Me.Button51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button51.BackColor = System.Drawing.Color.Transparent
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button51.Location = New System.Drawing.Point(706, 236)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(31, 29)
        Me.Button51.TabIndex = 254
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.AutoSize = True
        Me.Button50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button50.BackColor = System.Drawing.Color.Transparent
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button50.Location = New System.Drawing.Point(706, 206)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(31, 29)
        Me.Button50.TabIndex = 253
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.AutoSize = True
        Me.Button49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button49.BackColor = System.Drawing.Color.Transparent
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button49.Location = New System.Drawing.Point(706, 174)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(31, 29)
        Me.Button49.TabIndex = 252
        Me.Button49.UseVisualStyleBackColor = False
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(848, 602)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 250
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(848, 572)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 249
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(848, 542)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 248
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(848, 512)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 247
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(848, 483)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 246
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(848, 453)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 245
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(848, 423)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 244
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(848, 393)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 243
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(848, 362)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 242
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(848, 332)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 241
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(848, 302)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 240
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(848, 272)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 239
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(848, 242)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 238
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(848, 212)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 237
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(848, 182)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 236
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(848, 152)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 235
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ComboBox158
        '
        Me.ComboBox158.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox158.FormattingEnabled = True
        Me.ComboBox158.Location = New System.Drawing.Point(533, 598)
        Me.ComboBox158.Name = "ComboBox158"
        Me.ComboBox158.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox158.TabIndex = 234
        '
        'ComboBox159
        '
        Me.ComboBox159.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox159.FormattingEnabled = True
        Me.ComboBox159.Location = New System.Drawing.Point(533, 568)
        Me.ComboBox159.Name = "ComboBox159"
        Me.ComboBox159.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox159.TabIndex = 233
        '
        'ComboBox160
        '
        Me.ComboBox160.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox160.FormattingEnabled = True
        Me.ComboBox160.Location = New System.Drawing.Point(533, 538)
        Me.ComboBox160.Name = "ComboBox160"
        Me.ComboBox160.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox160.TabIndex = 232
        '
        'ComboBox161
        '
        Me.ComboBox161.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox161.FormattingEnabled = True
        Me.ComboBox161.Location = New System.Drawing.Point(533, 508)
        Me.ComboBox161.Name = "ComboBox161"
        Me.ComboBox161.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox161.TabIndex = 231
        '
        'ComboBox154
        '
        Me.ComboBox154.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Location = New System.Drawing.Point(533, 478)
        Me.ComboBox154.Name = "ComboBox154"
        Me.ComboBox154.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox154.TabIndex = 230
        '
        'ComboBox155
        '
        Me.ComboBox155.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Location = New System.Drawing.Point(533, 448)
        Me.ComboBox155.Name = "ComboBox155"
        Me.ComboBox155.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox155.TabIndex = 229
        '
        'ComboBox156
        '
        Me.ComboBox156.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox156.FormattingEnabled = True
        Me.ComboBox156.Location = New System.Drawing.Point(533, 418)
        Me.ComboBox156.Name = "ComboBox156"
        Me.ComboBox156.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox156.TabIndex = 228
        '
        'ComboBox157
        '
        Me.ComboBox157.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox157.FormattingEnabled = True
        Me.ComboBox157.Location = New System.Drawing.Point(533, 388)
        Me.ComboBox157.Name = "ComboBox157"
        Me.ComboBox157.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox157.TabIndex = 227
        '
        'ComboBox150
        '
        Me.ComboBox150.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox150.FormattingEnabled = True
        Me.ComboBox150.Location = New System.Drawing.Point(533, 358)
        Me.ComboBox150.Name = "ComboBox150"
        Me.ComboBox150.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox150.TabIndex = 226
        '
        'ComboBox151
        '
        Me.ComboBox151.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox151.FormattingEnabled = True
        Me.ComboBox151.Location = New System.Drawing.Point(533, 328)
        Me.ComboBox151.Name = "ComboBox151"
        Me.ComboBox151.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox151.TabIndex = 225
        '
        'ComboBox152
        '
        Me.ComboBox152.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox152.FormattingEnabled = True
        Me.ComboBox152.Location = New System.Drawing.Point(533, 298)
        Me.ComboBox152.Name = "ComboBox152"
        Me.ComboBox152.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox152.TabIndex = 224
        '
        'ComboBox153
        '
        Me.ComboBox153.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox153.FormattingEnabled = True
        Me.ComboBox153.Location = New System.Drawing.Point(533, 268)
        Me.ComboBox153.Name = "ComboBox153"
        Me.ComboBox153.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox153.TabIndex = 223
        '
        'ComboBox149
        '
        Me.ComboBox149.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox149.FormattingEnabled = True
    End Sub

End Class
