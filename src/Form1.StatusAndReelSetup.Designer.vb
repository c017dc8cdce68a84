Partial Class Form1
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label126)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(921, 649)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "System Status"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.White
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(626, 404)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(260, 71)
        Me.Label118.TabIndex = 22
        Me.Label118.Text = "97.9%"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.White
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(611, 362)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(285, 39)
        Me.Label127.TabIndex = 21
        Me.Label127.Text = "Win%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Simulated 1234 Spins, on 01/01/2009"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.White
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.ForeColor = System.Drawing.Color.Transparent
        Me.Label128.Location = New System.Drawing.Point(609, 347)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(288, 141)
        Me.Label128.TabIndex = 23
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.White
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(320, 404)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(260, 71)
        Me.Label125.TabIndex = 19
        Me.Label125.Text = "97.9%"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.White
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(305, 362)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(285, 39)
        Me.Label124.TabIndex = 18
        Me.Label124.Text = "Pay Back%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Simulated 1234 Spins, on 01/01/2009"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(171, 482)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 20)
        Me.Label71.TabIndex = 17
        Me.Label71.Text = "On"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(111, 483)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(60, 16)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "Logging:"
        '
        'Chart1
        '
        Me.Chart1.AxisX.Grid.Color = System.Drawing.Color.Silver
        Me.Chart1.AxisX.Gridlines = True
        Me.Chart1.AxisX.TextColor = System.Drawing.Color.Black
        Me.Chart1.AxisY.Grid.Color = System.Drawing.Color.Silver
        Me.Chart1.AxisY.Gridlines = True
        Me.Chart1.AxisY.LabelsFormat.Decimals = 0
        Me.Chart1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Chart1.Gallery = CType(4, SoftwareFX.ChartFX.Lite.Gallery)
        Me.Chart1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Chart1.Location = New System.Drawing.Point(20, 72)
        Me.Chart1.MarkerShape = SoftwareFX.ChartFX.Lite.MarkerShape.None
        Me.Chart1.Name = "Chart1"
        Me.Chart1.NSeries = 1
        Me.Chart1.Size = New System.Drawing.Size(878, 233)
        Me.Chart1.TabIndex = 15
        Me.Chart1.Tag = ""
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(170, 455)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 20)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Normal"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(95, 457)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 16)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Play Mode:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Black
        Me.PictureBox6.Location = New System.Drawing.Point(184, 380)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(54, 1)
        Me.PictureBox6.TabIndex = 9
        Me.PictureBox6.TabStop = False
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(181, 334)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(59, 17)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "0000"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(102, 334)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(69, 16)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Total Kitty:"
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(181, 354)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(59, 20)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "0000"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(181, 385)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(59, 19)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "0000"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(34, 358)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(137, 16)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Credits Still Assigned:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(80, 388)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(91, 16)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Total Hopper:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(172, 427)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(116, 18)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Monitoring Off"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(41, 428)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(130, 16)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Coin/Token Hopper:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(398, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(126, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "System Status"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.White
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.ForeColor = System.Drawing.Color.Transparent
        Me.Label126.Location = New System.Drawing.Point(303, 347)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(288, 141)
        Me.Label126.TabIndex = 20
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.ComboBox164)
        Me.TabPage2.Controls.Add(Me.Button84)
        Me.TabPage2.Controls.Add(Me.ComboBox171)
        Me.TabPage2.Controls.Add(Me.ComboBox170)
        Me.TabPage2.Controls.Add(Me.ComboBox169)
        Me.TabPage2.Controls.Add(Me.ComboBox168)
        Me.TabPage2.Controls.Add(Me.ComboBox167)
        Me.TabPage2.Controls.Add(Me.ComboBox166)
        Me.TabPage2.Controls.Add(Me.ComboBox165)
        Me.TabPage2.Controls.Add(Me.ComboBox162)
        Me.TabPage2.Controls.Add(Me.Button75)
        Me.TabPage2.Controls.Add(Me.Button76)
        Me.TabPage2.Controls.Add(Me.Button77)
        Me.TabPage2.Controls.Add(Me.Button78)
        Me.TabPage2.Controls.Add(Me.Button79)
        Me.TabPage2.Controls.Add(Me.Button80)
        Me.TabPage2.Controls.Add(Me.Button81)
        Me.TabPage2.Controls.Add(Me.Button82)
        Me.TabPage2.Controls.Add(Me.Label129)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.ComboBox28)
        Me.TabPage2.Controls.Add(Me.ComboBox29)
        Me.TabPage2.Controls.Add(Me.ComboBox30)
        Me.TabPage2.Controls.Add(Me.ComboBox25)
        Me.TabPage2.Controls.Add(Me.ComboBox26)
        Me.TabPage2.Controls.Add(Me.ComboBox27)
        Me.TabPage2.Controls.Add(Me.ComboBox22)
        Me.TabPage2.Controls.Add(Me.ComboBox23)
        Me.TabPage2.Controls.Add(Me.ComboBox24)
        Me.TabPage2.Controls.Add(Me.ComboBox19)
        Me.TabPage2.Controls.Add(Me.ComboBox20)
        Me.TabPage2.Controls.Add(Me.ComboBox21)
        Me.TabPage2.Controls.Add(Me.ComboBox16)
        Me.TabPage2.Controls.Add(Me.ComboBox17)
        Me.TabPage2.Controls.Add(Me.ComboBox18)
        Me.TabPage2.Controls.Add(Me.ComboBox13)
        Me.TabPage2.Controls.Add(Me.ComboBox14)
        Me.TabPage2.Controls.Add(Me.ComboBox15)
        Me.TabPage2.Controls.Add(Me.ComboBox10)
        Me.TabPage2.Controls.Add(Me.ComboBox11)
        Me.TabPage2.Controls.Add(Me.ComboBox12)
        Me.TabPage2.Controls.Add(Me.ComboBox7)
        Me.TabPage2.Controls.Add(Me.ComboBox8)
        Me.TabPage2.Controls.Add(Me.ComboBox9)
        Me.TabPage2.Controls.Add(Me.ComboBox4)
        Me.TabPage2.Controls.Add(Me.ComboBox5)
        Me.TabPage2.Controls.Add(Me.ComboBox6)
        Me.TabPage2.Controls.Add(Me.ComboBox3)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.PictureBox16)
        Me.TabPage2.Controls.Add(Me.PictureBox13)
        Me.TabPage2.Controls.Add(Me.PictureBox14)
        Me.TabPage2.Controls.Add(Me.PictureBox15)
        Me.TabPage2.Controls.Add(Me.PictureBox10)
        Me.TabPage2.Controls.Add(Me.PictureBox11)
        Me.TabPage2.Controls.Add(Me.PictureBox12)
        Me.TabPage2.Controls.Add(Me.PictureBox9)
        Me.TabPage2.Controls.Add(Me.PictureBox8)
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.Controls.Add(Me.PictureBox17)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(921, 649)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Reel Setup"
        '
        'Button84
        '
        Me.Button84.AutoSize = True
        Me.Button84.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button84.BackColor = System.Drawing.Color.Transparent
        Me.Button84.FlatAppearance.BorderSize = 0
        Me.Button84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button84.Location = New System.Drawing.Point(466, 183)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(31, 29)
        Me.Button84.TabIndex = 269
        Me.Button84.UseVisualStyleBackColor = False
        '
        'ComboBox171
        '
        Me.ComboBox171.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox171.FormattingEnabled = True
        Me.ComboBox171.Location = New System.Drawing.Point(293, 524)
        Me.ComboBox171.Name = "ComboBox171"
        Me.ComboBox171.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox171.TabIndex = 229
        '
        'ComboBox170
        '
        Me.ComboBox170.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox170.FormattingEnabled = True
        Me.ComboBox170.Location = New System.Drawing.Point(293, 476)
        Me.ComboBox170.Name = "ComboBox170"
        Me.ComboBox170.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox170.TabIndex = 228
        '
        'ComboBox169
        '
        Me.ComboBox169.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox169.FormattingEnabled = True
        Me.ComboBox169.Location = New System.Drawing.Point(293, 427)
        Me.ComboBox169.Name = "ComboBox169"
        Me.ComboBox169.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox169.TabIndex = 227
        '
        'ComboBox168
        '
        Me.ComboBox168.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox168.FormattingEnabled = True
        Me.ComboBox168.Location = New System.Drawing.Point(293, 380)
        Me.ComboBox168.Name = "ComboBox168"
        Me.ComboBox168.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox168.TabIndex = 226
        '
        'ComboBox167
        '
        Me.ComboBox167.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox167.FormattingEnabled = True
        Me.ComboBox167.Location = New System.Drawing.Point(293, 333)
        Me.ComboBox167.Name = "ComboBox167"
        Me.ComboBox167.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox167.TabIndex = 225
        '
        'ComboBox166
        '
        Me.ComboBox166.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox166.FormattingEnabled = True
        Me.ComboBox166.Location = New System.Drawing.Point(293, 283)
        Me.ComboBox166.Name = "ComboBox166"
        Me.ComboBox166.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox166.TabIndex = 224
        '
        'ComboBox165
        '
        Me.ComboBox165.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox165.FormattingEnabled = True
        Me.ComboBox165.Location = New System.Drawing.Point(293, 235)
        Me.ComboBox165.Name = "ComboBox165"
        Me.ComboBox165.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox165.TabIndex = 223
        '
        'ComboBox164
        '
        Me.ComboBox164.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox164.FormattingEnabled = True
        Me.ComboBox164.Location = New System.Drawing.Point(293, 187)
        Me.ComboBox164.Name = "ComboBox164"
        Me.ComboBox164.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox164.TabIndex = 222
        '
        'ComboBox162
        '
        Me.ComboBox162.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox162.FormattingEnabled = True
        Me.ComboBox162.Location = New System.Drawing.Point(293, 141)
        Me.ComboBox162.Name = "ComboBox162"
        Me.ComboBox162.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox162.TabIndex = 220
        '
        'Button75
        '
        Me.Button75.AutoSize = True
        Me.Button75.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button75.BackColor = System.Drawing.Color.Transparent
        Me.Button75.FlatAppearance.BorderSize = 0
        Me.Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button75.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button75.Location = New System.Drawing.Point(466, 520)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(31, 29)
        Me.Button75.TabIndex = 268
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.AutoSize = True
        Me.Button76.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button76.BackColor = System.Drawing.Color.Transparent
        Me.Button76.FlatAppearance.BorderSize = 0
        Me.Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button76.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button76.Location = New System.Drawing.Point(466, 472)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(31, 29)
        Me.Button76.TabIndex = 267
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.AutoSize = True
        Me.Button77.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button77.BackColor = System.Drawing.Color.Transparent
        Me.Button77.FlatAppearance.BorderSize = 0
        Me.Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button77.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button77.Location = New System.Drawing.Point(466, 423)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(31, 29)
        Me.Button77.TabIndex = 266
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.AutoSize = True
        Me.Button78.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button78.BackColor = System.Drawing.Color.Transparent
        Me.Button78.FlatAppearance.BorderSize = 0
        Me.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button78.Location = New System.Drawing.Point(466, 376)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(31, 29)
        Me.Button78.TabIndex = 265
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.AutoSize = True
        Me.Button79.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button79.BackColor = System.Drawing.Color.Transparent
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button79.Location = New System.Drawing.Point(466, 329)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(31, 29)
        Me.Button79.TabIndex = 264
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.AutoSize = True
        Me.Button80.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button80.BackColor = System.Drawing.Color.Transparent
        Me.Button80.FlatAppearance.BorderSize = 0
        Me.Button80.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button80.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button80.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button80.Location = New System.Drawing.Point(466, 279)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(31, 29)
        Me.Button80.TabIndex = 263
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.AutoSize = True
        Me.Button81.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button81.BackColor = System.Drawing.Color.Transparent
        Me.Button81.FlatAppearance.BorderSize = 0
        Me.Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button81.Location = New System.Drawing.Point(466, 231)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(31, 29)
        Me.Button81.TabIndex = 262
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.AutoSize = True
        Me.Button82.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button82.BackColor = System.Drawing.Color.Transparent
        Me.Button82.FlatAppearance.BorderSize = 0
        Me.Button82.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button82.Location = New System.Drawing.Point(466, 137)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(31, 29)
        Me.Button82.TabIndex = 261
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(358, 71)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(39, 13)
        Me.Label129.TabIndex = 230
        Me.Label129.Text = "Audio"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(251, 564)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 16)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "20"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(189, 564)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 16)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "20"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(127, 564)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(22, 16)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "20"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(528, 126)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(369, 240)
        Me.Label32.TabIndex = 50
        Me.Label32.Text = resources.GetString("Label32.Text")
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox28.Location = New System.Drawing.Point(240, 524)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox28.TabIndex = 48
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox29.Location = New System.Drawing.Point(177, 524)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox29.TabIndex = 47
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox30.Location = New System.Drawing.Point(115, 524)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox30.TabIndex = 46
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox25.Location = New System.Drawing.Point(240, 476)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox25.TabIndex = 45
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox26.Location = New System.Drawing.Point(177, 476)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox26.TabIndex = 44
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox27.Location = New System.Drawing.Point(115, 476)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox27.TabIndex = 43
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox22.Location = New System.Drawing.Point(240, 427)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox22.TabIndex = 42
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox23.Location = New System.Drawing.Point(177, 427)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox23.TabIndex = 41
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox24.Location = New System.Drawing.Point(115, 427)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox24.TabIndex = 40
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox19.Location = New System.Drawing.Point(240, 380)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox19.TabIndex = 39
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox20.Location = New System.Drawing.Point(177, 380)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox20.TabIndex = 38
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox21.Location = New System.Drawing.Point(115, 380)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox21.TabIndex = 37
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox16.Location = New System.Drawing.Point(240, 333)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox16.TabIndex = 36
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox17.Location = New System.Drawing.Point(177, 333)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox17.TabIndex = 35
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox18.Location = New System.Drawing.Point(115, 333)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox18.TabIndex = 34
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox13.Location = New System.Drawing.Point(240, 283)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox13.TabIndex = 33
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox14.Location = New System.Drawing.Point(177, 283)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox14.TabIndex = 32
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox15.Location = New System.Drawing.Point(115, 283)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox15.TabIndex = 31
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox10.Location = New System.Drawing.Point(240, 235)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox10.TabIndex = 30
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox11.Location = New System.Drawing.Point(177, 235)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox11.TabIndex = 29
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox12.Location = New System.Drawing.Point(115, 235)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox12.TabIndex = 28
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox7.Location = New System.Drawing.Point(240, 187)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(44, 24)
        Me.ComboBox7.TabIndex = 27
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
