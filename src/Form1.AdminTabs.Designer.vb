Imports System.Data.SqlClient
Imports System.Text
Imports System.Data.OleDb
Imports System.Threading
Imports System.IO.Ports


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''Partial Class to separate Form Designer portion for easier maintenance
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox31.Location = New System.Drawing.Point(32, 148)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox31.TabIndex = 3
        Me.PictureBox26.Location = New System.Drawing.Point(195, 76)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox26.TabIndex = 47
        Me.PictureBox26.TabStop = False
        Me.PictureBox25.Location = New System.Drawing.Point(195, 47)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox25.TabIndex = 48
        Me.PictureBox25.TabStop = False
        Me.PictureBox24.Location = New System.Drawing.Point(195, 18)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.TabIndex = 49
        Me.PictureBox24.TabStop = False
        Me.PictureBox23.Location = New System.Drawing.Point(121, 76)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 43
        Me.PictureBox23.TabStop = False
        Me.PictureBox22.Location = New System.Drawing.Point(121, 47)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 42
        Me.PictureBox22.TabStop = False
        Me.PictureBox21.Location = New System.Drawing.Point(121, 18)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 41
        Me.PictureBox21.TabStop = False
        Me.PictureBox20.Location = New System.Drawing.Point(51, 76)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 37
        Me.PictureBox20.TabStop = False
        Me.PictureBox19.Location = New System.Drawing.Point(51, 47)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 36
        Me.PictureBox19.TabStop = False
        Me.PictureBox18.Location = New System.Drawing.Point(51, 18)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 35
        Me.PictureBox18.TabStop = False
        Me.Button48.AutoSize = True
        Me.Button48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button48.BackColor = System.Drawing.Color.Transparent
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Image = My.Resources.Resources.audio_icon_sm4
        Me.Button48.Location = New System.Drawing.Point(706, 144)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(31, 29)
        Me.Button48.TabIndex = 251
        Me.Button48.UseVisualStyleBackColor = False
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.ListBox1)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(921, 649)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Reporting"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Items.AddRange(New Object() {"Operations Log:"})
        Me.ListBox1.Location = New System.Drawing.Point(48, 62)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(822, 524)
        Me.ListBox1.TabIndex = 2
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(380, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(168, 20)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Reporting/Statistics"
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.CheckBox22)
        Me.TabPage5.Controls.Add(Me.Button37)
        Me.TabPage5.Controls.Add(Me.Label119)
        Me.TabPage5.Controls.Add(Me.Button4)
        Me.TabPage5.Controls.Add(Me.Label86)
        Me.TabPage5.Controls.Add(Me.CheckBox21)
        Me.TabPage5.Controls.Add(Me.TextBox1)
        Me.TabPage5.Controls.Add(Me.Label111)
        Me.TabPage5.Controls.Add(Me.CheckBox24)
        Me.TabPage5.Controls.Add(Me.Label110)
        Me.TabPage5.Controls.Add(Me.CheckBox23)
        Me.TabPage5.Controls.Add(Me.Label109)
        Me.TabPage5.Controls.Add(Me.Label108)
        Me.TabPage5.Controls.Add(Me.Label107)
        Me.TabPage5.Controls.Add(Me.Label103)
        Me.TabPage5.Controls.Add(Me.Label98)
        Me.TabPage5.Controls.Add(Me.Label95)
        Me.TabPage5.Controls.Add(Me.CheckBox20)
        Me.TabPage5.Controls.Add(Me.CheckBox19)
        Me.TabPage5.Controls.Add(Me.Button20)
        Me.TabPage5.Controls.Add(Me.Label83)
        Me.TabPage5.Controls.Add(Me.Label80)
        Me.TabPage5.Controls.Add(Me.Label77)
        Me.TabPage5.Controls.Add(Me.ComboBox145)
        Me.TabPage5.Controls.Add(Me.Label68)
        Me.TabPage5.Controls.Add(Me.TextBox24)
        Me.TabPage5.Controls.Add(Me.Label65)
        Me.TabPage5.Controls.Add(Me.TextBox23)
        Me.TabPage5.Controls.Add(Me.Label62)
        Me.TabPage5.Controls.Add(Me.TextBox22)
        Me.TabPage5.Controls.Add(Me.Label59)
        Me.TabPage5.Controls.Add(Me.TextBox21)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.TextBox20)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.Label106)
        Me.TabPage5.Controls.Add(Me.ComboBox144)
        Me.TabPage5.Controls.Add(Me.TextBox17)
        Me.TabPage5.Controls.Add(Me.Button63)
        Me.TabPage5.Controls.Add(Me.Label101)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.ComboBox136)
        Me.TabPage5.Controls.Add(Me.TextBox16)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.CheckBox2)
        Me.TabPage5.Controls.Add(Me.CheckBox1)
        Me.TabPage5.Controls.Add(Me.PictureBox31)
        Me.TabPage5.Controls.Add(Me.PictureBox27)
        Me.TabPage5.Controls.Add(Me.PictureBox28)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(921, 649)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Settings"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox22.ForeColor = System.Drawing.Color.Black
        Me.CheckBox22.Location = New System.Drawing.Point(145, 304)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox22.TabIndex = 55
        Me.CheckBox22.Text = "Immediate Coin/Token Pay-Out"
        Me.CheckBox22.UseVisualStyleBackColor = True
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Black
        Me.Button37.Location = New System.Drawing.Point(102, 564)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(197, 23)
        Me.Button37.TabIndex = 54
        Me.Button37.Text = "Clear Hopper History"
        Me.Button37.UseVisualStyleBackColor = True
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(261, 207)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(77, 16)
        Me.Label119.TabIndex = 53
        Me.Label119.Text = "(default=65)"
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(102, 437)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(197, 23)
        Me.Button4.TabIndex = 51
        Me.Button4.Text = "Change Password"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(674, 489)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(62, 16)
        Me.Label86.TabIndex = 50
        Me.Label86.Text = "Seconds"
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.ForeColor = System.Drawing.Color.Black
        Me.CheckBox21.Location = New System.Drawing.Point(671, 397)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox21.TabIndex = 49
        Me.CheckBox21.Text = "Enable Com Port"
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(600, 576)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(49, 22)
        Me.TextBox1.TabIndex = 48
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(510, 579)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(86, 16)
        Me.Label111.TabIndex = 47
        Me.Label111.Text = "Hopper Error"
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox24.ForeColor = System.Drawing.Color.Black
        Me.CheckBox24.Location = New System.Drawing.Point(671, 148)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(199, 20)
        Me.CheckBox24.TabIndex = 46
        Me.CheckBox24.Text = "Enable Touchscreen Buttons"
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(626, 281)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(81, 16)
        Me.Label110.TabIndex = 45
        Me.Label110.Text = "Cash Out:  Q"
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.ForeColor = System.Drawing.Color.Black
        Me.CheckBox23.Location = New System.Drawing.Point(447, 148)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(192, 20)
        Me.CheckBox23.TabIndex = 44
        Me.CheckBox23.Text = "Enable Keyboard Functions"
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(560, 258)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(147, 16)
        Me.Label109.TabIndex = 43
        Me.Label109.Text = "Coin/Token Inserted:  C"
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(598, 304)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(115, 16)
        Me.Label108.TabIndex = 42
        Me.Label108.Text = "Config./Admin:  F2"
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(654, 236)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(53, 16)
        Me.Label107.TabIndex = 41
        Me.Label107.Text = "Spin:  S"
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(578, 213)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(129, 16)
        Me.Label103.TabIndex = 40
        Me.Label103.Text = "Bet 1 Coin/Token:  B"
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(589, 190)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(170, 16)
        Me.Label98.TabIndex = 39
        Me.Label98.Text = "Play Max Coins:  SpaceBar"
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(589, 102)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(140, 18)
        Me.Label95.TabIndex = 38
        Me.Label95.Text = "Key/Button Mapping"
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.ForeColor = System.Drawing.Color.Black
        Me.CheckBox20.Location = New System.Drawing.Point(40, 374)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox20.TabIndex = 34
        Me.CheckBox20.Text = "Use Idle Nag Events"
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.ForeColor = System.Drawing.Color.Black
        Me.CheckBox19.Location = New System.Drawing.Point(671, 578)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(201, 20)
        Me.CheckBox19.TabIndex = 33
        Me.CheckBox19.Text = "Log Credit Board Responses"
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.Location = New System.Drawing.Point(102, 480)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(197, 23)
        Me.Button20.TabIndex = 32
        Me.Button20.Text = "Eject 8 Coins/Tokens"
        Me.Button20.UseVisualStyleBackColor = True
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(674, 429)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(139, 16)
        Me.Label83.TabIndex = 30
        Me.Label83.Text = "Com/Baud: 1200,8,N,1"
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(142, 19)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(117, 18)
        Me.Label80.TabIndex = 29
        Me.Label80.Text = "General Settings"
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(535, 369)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(247, 18)
        Me.Label77.TabIndex = 27
        Me.Label77.Text = "Coin/Token Hopper Communication"
        Me.ComboBox145.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox145.FormattingEnabled = True
        Me.ComboBox145.Location = New System.Drawing.Point(600, 486)
        Me.ComboBox145.Name = "ComboBox145"
        Me.ComboBox145.Size = New System.Drawing.Size(68, 24)
        Me.ComboBox145.TabIndex = 25
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(480, 489)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(114, 16)
        Me.Label68.TabIndex = 24
        Me.Label68.Text = "Heartbeat Interval"
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(201, 164)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(57, 22)
        Me.TextBox24.TabIndex = 23
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(50, 167)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(149, 16)
        Me.Label65.TabIndex = 22
        Me.Label65.Text = "Hopper High Threshold"
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(201, 126)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(57, 22)
        Me.TextBox23.TabIndex = 21
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(55, 129)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(145, 16)
        Me.Label62.TabIndex = 20
        Me.Label62.Text = "Hopper Low Threshold"
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(600, 546)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(49, 22)
        Me.TextBox22.TabIndex = 19
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(512, 549)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(84, 16)
        Me.Label59.TabIndex = 18
        Me.Label59.Text = "Coin Ejected"
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(600, 517)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(49, 22)
        Me.TextBox21.TabIndex = 17
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(457, 520)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(139, 16)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Coin/Token Accepted"
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(600, 457)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(49, 22)
        Me.TextBox20.TabIndex = 15
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(525, 460)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 16)
        Me.Label49.TabIndex = 14
        Me.Label49.Text = "Heartbeat"
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(482, 429)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(112, 16)
        Me.Label106.TabIndex = 13
        Me.Label106.Text = "Hopper Com Port"
        Me.ComboBox144.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox144.FormattingEnabled = True
        Me.ComboBox144.Location = New System.Drawing.Point(600, 426)
        Me.ComboBox144.Name = "ComboBox144"
        Me.ComboBox144.Size = New System.Drawing.Size(68, 24)
        Me.ComboBox144.TabIndex = 12
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(201, 204)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(57, 22)
        Me.TextBox17.TabIndex = 9
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.Black
        Me.Button63.Location = New System.Drawing.Point(102, 523)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(197, 23)
        Me.Button63.TabIndex = 8
        Me.Button63.Text = "Hopper Count Tool"
        Me.Button63.UseVisualStyleBackColor = True
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(123, 207)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(76, 16)
        Me.Label101.TabIndex = 7
        Me.Label101.Text = "Spin Factor"
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(486, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 20)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Slot Machine Mode"
        Me.ComboBox136.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox136.FormattingEnabled = True
        Me.ComboBox136.Items.AddRange(New Object() {"Normal", "Simulation", "Simulation Express"})
        Me.ComboBox136.Location = New System.Drawing.Point(633, 49)
        Me.ComboBox136.Name = "ComboBox136"
        Me.ComboBox136.Size = New System.Drawing.Size(187, 24)
        Me.ComboBox136.TabIndex = 5
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(201, 264)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(57, 22)
        Me.TextBox16.TabIndex = 4
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(56, 267)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(143, 16)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Total Hopper Contents"
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(40, 79)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(113, 20)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Event Logging"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(440, 397)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(183, 20)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Monitor Hopper Heartbeat"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox31.Location = New System.Drawing.Point(418, 112)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(479, 243)
        Me.PictureBox31.TabIndex = 37
        Me.PictureBox31.TabStop = False
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox27.Location = New System.Drawing.Point(418, 380)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(479, 243)
        Me.PictureBox27.TabIndex = 26
        Me.PictureBox27.TabStop = False
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox28.Location = New System.Drawing.Point(23, 30)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(359, 593)
        Me.PictureBox28.TabIndex = 28
        Me.PictureBox28.TabStop = False
        Me.TabPage9.Controls.Add(Me.Button36)
        Me.TabPage9.Controls.Add(Me.Label123)
        Me.TabPage9.Controls.Add(Me.Label122)
        Me.TabPage9.Controls.Add(Me.Label121)
        Me.TabPage9.Controls.Add(Me.PictureBox30)
        Me.TabPage9.Location = New System.Drawing.Point(4, 29)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(921, 649)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "PlayLock"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.Button36.Enabled = False
        Me.Button36.ForeColor = System.Drawing.Color.Black
        Me.Button36.Location = New System.Drawing.Point(223, 259)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(476, 48)
        Me.Button36.TabIndex = 3
        Me.Button36.Text = "Reset/Clear Jackpot Credits and Unlock Game Play"
        Me.Button36.UseVisualStyleBackColor = True
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(539, 187)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(19, 20)
        Me.Label123.TabIndex = 2
        Me.Label123.Text = "0"
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.White
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(365, 186)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(180, 20)
        Me.Label122.TabIndex = 1
        Me.Label122.Text = "Jackpot Credits Won:"
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(393, 31)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(133, 20)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "PlayLock Reset"
        Me.PictureBox30.BackColor = System.Drawing.Color.White
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox30.Location = New System.Drawing.Point(169, 135)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(583, 246)
        Me.PictureBox30.TabIndex = 4
        Me.PictureBox30.TabStop = False
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage7.Controls.Add(Me.LinkLabel1)
        Me.TabPage7.Controls.Add(Me.Label18)
        Me.TabPage7.Location = New System.Drawing.Point(4, 29)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(921, 649)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "About"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(310, 146)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(304, 40)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Copyright 2002-2009, All Rights Reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DallaZa Software, reelvendor.example"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(385, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 24)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "DallaZa Slots 2.2.129"
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.Controls.Add(Me.PictureBox33)
        Me.TabPage8.Controls.Add(Me.LinkLabel6)
        Me.TabPage8.Controls.Add(Me.LinkLabel5)
        Me.TabPage8.Controls.Add(Me.LinkLabel4)
        Me.TabPage8.Controls.Add(Me.LinkLabel3)
        Me.TabPage8.Location = New System.Drawing.Point(4, 29)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(921, 649)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "Help"
        Me.PictureBox33.Image = My.Resources.Resources.downloadpdf
        Me.PictureBox33.Location = New System.Drawing.Point(431, 243)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(61, 58)
        Me.PictureBox33.TabIndex = 22
        Me.PictureBox33.TabStop = False
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(302, 386)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(319, 40)
        Me.LinkLabel6.TabIndex = 21
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "If you would like to reach us by email, please" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "contact us at support@reelvendor.example"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel6.VisitedLinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(270, 104)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(386, 100)
        Me.LinkLabel5.TabIndex = 20
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "The User Guide is always being updated to reflect the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "newest features." & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you are on-line, the link below" & _
            " will load the latest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "version of the User Guide PDF."
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel5.VisitedLinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(382, 59)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(160, 24)
        Me.LinkLabel4.TabIndex = 19
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Help / User Guide"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel4.VisitedLinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(354, 302)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(215, 24)
        Me.LinkLabel3.TabIndex = 18
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "DallaZa Slots 2.2 User Guide"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LinkLabel3.VisitedLinkColor = System.Drawing.Color.Black
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.Button32)
        Me.TabPage6.Controls.Add(Me.Button64)
        Me.TabPage6.Controls.Add(Me.Button62)
        Me.TabPage6.Controls.Add(Me.PictureBox29)
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(921, 649)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Exit"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.Location = New System.Drawing.Point(369, 168)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(215, 35)
        Me.Button32.TabIndex = 16
        Me.Button32.Text = "Save Changes and Exit"
        Me.Button32.UseVisualStyleBackColor = True
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.Black
        Me.Button64.Location = New System.Drawing.Point(369, 297)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(215, 35)
        Me.Button64.TabIndex = 14
        Me.Button64.Text = "Shut Down DallaZa Slots"
        Me.Button64.UseVisualStyleBackColor = True
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.Black
        Me.Button62.Location = New System.Drawing.Point(369, 232)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(215, 36)
        Me.Button62.TabIndex = 13
        Me.Button62.Text = "Exit Without Saving Changes"
        Me.Button62.UseVisualStyleBackColor = True
        Me.PictureBox29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox29.Location = New System.Drawing.Point(304, 123)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(342, 254)
        Me.PictureBox29.TabIndex = 15
        Me.PictureBox29.TabStop = False
        Me.Panel5.Location = New System.Drawing.Point(12, 751)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1024, 768)
        Me.Panel5.TabIndex = 39
        Me.Panel5.Visible = False
        Me.Label112.BackColor = System.Drawing.Color.White
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(329, 211)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(365, 224)
        Me.Label112.TabIndex = 41
        Me.Label112.Text = resources.GetString("Label112.Text")
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label112.Visible = False
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(330, 225)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(365, 224)
        Me.Label102.TabIndex = 46
        Me.Label102.Text = "DallaZa Slots 2.2 Evaluation Version" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "visit www.reelvendor.example" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to order the full version" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Thank you for your sup" & _
            "port!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(shutting down in 10 seconds)"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label102.Visible = False
        Me.Timer7.Enabled = True
        Me.Timer7.Interval = 30000
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.ListBox2)
        Me.Panel8.Controls.Add(Me.Button34)
        Me.Panel8.Controls.Add(Me.Button33)
        Me.Panel8.ForeColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(344, 625)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(689, 433)
        Me.Panel8.TabIndex = 47
        Me.Panel8.Visible = False
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 16
    End Sub

End Class
