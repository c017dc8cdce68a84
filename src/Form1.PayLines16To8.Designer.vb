Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'ComboBox149
        '
        Me.ComboBox149.Location = New System.Drawing.Point(533, 238)
        Me.ComboBox149.Name = "ComboBox149"
        Me.ComboBox149.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox149.TabIndex = 222
        '
        'ComboBox148
        '
        Me.ComboBox148.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox148.FormattingEnabled = True
        Me.ComboBox148.Location = New System.Drawing.Point(533, 208)
        Me.ComboBox148.Name = "ComboBox148"
        Me.ComboBox148.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox148.TabIndex = 221
        '
        'ComboBox147
        '
        Me.ComboBox147.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox147.FormattingEnabled = True
        Me.ComboBox147.Location = New System.Drawing.Point(533, 178)
        Me.ComboBox147.Name = "ComboBox147"
        Me.ComboBox147.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox147.TabIndex = 220
        '
        'ComboBox146
        '
        Me.ComboBox146.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox146.FormattingEnabled = True
        Me.ComboBox146.Location = New System.Drawing.Point(533, 148)
        Me.ComboBox146.Name = "ComboBox146"
        Me.ComboBox146.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox146.TabIndex = 219
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(823, 122)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(64, 13)
        Me.Label92.TabIndex = 218
        Me.Label92.Text = "Halts Play"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(251, 36)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(367, 55)
        Me.Label89.TabIndex = 217
        Me.Label89.Text = "Pay-Line Setup"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(753, 602)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(44, 16)
        Me.Label104.TabIndex = 216
        Me.Label104.Text = ".019%"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Enabled = False
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(434, 601)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(14, 16)
        Me.Label105.TabIndex = 214
        Me.Label105.Text = "x"
        '
        'ComboBox137
        '
        Me.ComboBox137.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox137.Enabled = False
        Me.ComboBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox137.FormattingEnabled = True
        Me.ComboBox137.Location = New System.Drawing.Point(451, 598)
        Me.ComboBox137.Name = "ComboBox137"
        Me.ComboBox137.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox137.TabIndex = 213
        '
        'ComboBox138
        '
        Me.ComboBox138.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox138.FormattingEnabled = True
        Me.ComboBox138.Location = New System.Drawing.Point(371, 598)
        Me.ComboBox138.Name = "ComboBox138"
        Me.ComboBox138.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox138.TabIndex = 212
        '
        'ComboBox139
        '
        Me.ComboBox139.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox139.FormattingEnabled = True
        Me.ComboBox139.Location = New System.Drawing.Point(305, 598)
        Me.ComboBox139.Name = "ComboBox139"
        Me.ComboBox139.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox139.TabIndex = 211
        '
        'ComboBox140
        '
        Me.ComboBox140.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox140.FormattingEnabled = True
        Me.ComboBox140.Location = New System.Drawing.Point(239, 598)
        Me.ComboBox140.Name = "ComboBox140"
        Me.ComboBox140.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox140.TabIndex = 210
        '
        'ComboBox141
        '
        Me.ComboBox141.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox141.FormattingEnabled = True
        Me.ComboBox141.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox141.Location = New System.Drawing.Point(158, 598)
        Me.ComboBox141.Name = "ComboBox141"
        Me.ComboBox141.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox141.TabIndex = 209
        '
        'ComboBox142
        '
        Me.ComboBox142.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox142.FormattingEnabled = True
        Me.ComboBox142.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox142.Location = New System.Drawing.Point(95, 598)
        Me.ComboBox142.Name = "ComboBox142"
        Me.ComboBox142.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox142.TabIndex = 208
        '
        'ComboBox143
        '
        Me.ComboBox143.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox143.FormattingEnabled = True
        Me.ComboBox143.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox143.Location = New System.Drawing.Point(32, 598)
        Me.ComboBox143.Name = "ComboBox143"
        Me.ComboBox143.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox143.TabIndex = 207
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(753, 572)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(44, 16)
        Me.Label99.TabIndex = 205
        Me.Label99.Text = ".019%"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Enabled = False
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(434, 571)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(14, 16)
        Me.Label100.TabIndex = 203
        Me.Label100.Text = "x"
        '
        'ComboBox129
        '
        Me.ComboBox129.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox129.Enabled = False
        Me.ComboBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox129.FormattingEnabled = True
        Me.ComboBox129.Location = New System.Drawing.Point(451, 568)
        Me.ComboBox129.Name = "ComboBox129"
        Me.ComboBox129.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox129.TabIndex = 202
        '
        'ComboBox130
        '
        Me.ComboBox130.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox130.FormattingEnabled = True
        Me.ComboBox130.Location = New System.Drawing.Point(371, 568)
        Me.ComboBox130.Name = "ComboBox130"
        Me.ComboBox130.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox130.TabIndex = 201
        '
        'ComboBox131
        '
        Me.ComboBox131.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox131.FormattingEnabled = True
        Me.ComboBox131.Location = New System.Drawing.Point(305, 568)
        Me.ComboBox131.Name = "ComboBox131"
        Me.ComboBox131.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox131.TabIndex = 200
        '
        'ComboBox132
        '
        Me.ComboBox132.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox132.FormattingEnabled = True
        Me.ComboBox132.Location = New System.Drawing.Point(239, 568)
        Me.ComboBox132.Name = "ComboBox132"
        Me.ComboBox132.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox132.TabIndex = 199
        '
        'ComboBox133
        '
        Me.ComboBox133.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox133.FormattingEnabled = True
        Me.ComboBox133.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox133.Location = New System.Drawing.Point(158, 568)
        Me.ComboBox133.Name = "ComboBox133"
        Me.ComboBox133.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox133.TabIndex = 198
        '
        'ComboBox134
        '
        Me.ComboBox134.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox134.FormattingEnabled = True
        Me.ComboBox134.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox134.Location = New System.Drawing.Point(95, 568)
        Me.ComboBox134.Name = "ComboBox134"
        Me.ComboBox134.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox134.TabIndex = 197
        '
        'ComboBox135
        '
        Me.ComboBox135.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox135.FormattingEnabled = True
        Me.ComboBox135.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox135.Location = New System.Drawing.Point(32, 568)
        Me.ComboBox135.Name = "ComboBox135"
        Me.ComboBox135.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox135.TabIndex = 196
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(753, 542)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(44, 16)
        Me.Label96.TabIndex = 194
        Me.Label96.Text = ".019%"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Enabled = False
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(434, 541)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(14, 16)
        Me.Label97.TabIndex = 192
        Me.Label97.Text = "x"
        '
        'ComboBox122
        '
        Me.ComboBox122.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox122.Enabled = False
        Me.ComboBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox122.FormattingEnabled = True
        Me.ComboBox122.Location = New System.Drawing.Point(451, 538)
        Me.ComboBox122.Name = "ComboBox122"
        Me.ComboBox122.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox122.TabIndex = 191
        '
        'ComboBox123
        '
        Me.ComboBox123.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox123.FormattingEnabled = True
        Me.ComboBox123.Location = New System.Drawing.Point(371, 538)
        Me.ComboBox123.Name = "ComboBox123"
        Me.ComboBox123.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox123.TabIndex = 190
        '
        'ComboBox124
        '
        Me.ComboBox124.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox124.FormattingEnabled = True
        Me.ComboBox124.Location = New System.Drawing.Point(305, 538)
        Me.ComboBox124.Name = "ComboBox124"
        Me.ComboBox124.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox124.TabIndex = 189
        '
        'ComboBox125
        '
        Me.ComboBox125.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox125.FormattingEnabled = True
        Me.ComboBox125.Location = New System.Drawing.Point(239, 538)
        Me.ComboBox125.Name = "ComboBox125"
        Me.ComboBox125.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox125.TabIndex = 188
        '
        'ComboBox126
        '
        Me.ComboBox126.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox126.FormattingEnabled = True
        Me.ComboBox126.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox126.Location = New System.Drawing.Point(158, 538)
        Me.ComboBox126.Name = "ComboBox126"
        Me.ComboBox126.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox126.TabIndex = 187
        '
        'ComboBox127
        '
        Me.ComboBox127.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox127.FormattingEnabled = True
        Me.ComboBox127.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox127.Location = New System.Drawing.Point(95, 538)
        Me.ComboBox127.Name = "ComboBox127"
        Me.ComboBox127.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox127.TabIndex = 186
        '
        'ComboBox128
        '
        Me.ComboBox128.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox128.FormattingEnabled = True
        Me.ComboBox128.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox128.Location = New System.Drawing.Point(32, 538)
        Me.ComboBox128.Name = "ComboBox128"
        Me.ComboBox128.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox128.TabIndex = 185
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(753, 512)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(44, 16)
        Me.Label93.TabIndex = 183
        Me.Label93.Text = ".019%"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Enabled = False
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(434, 511)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(14, 16)
        Me.Label94.TabIndex = 181
        Me.Label94.Text = "x"
        '
        'ComboBox115
        '
        Me.ComboBox115.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox115.Enabled = False
        Me.ComboBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox115.FormattingEnabled = True
        Me.ComboBox115.Location = New System.Drawing.Point(451, 508)
        Me.ComboBox115.Name = "ComboBox115"
        Me.ComboBox115.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox115.TabIndex = 180
        '
        'ComboBox116
        '
        Me.ComboBox116.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox116.FormattingEnabled = True
        Me.ComboBox116.Location = New System.Drawing.Point(371, 508)
        Me.ComboBox116.Name = "ComboBox116"
        Me.ComboBox116.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox116.TabIndex = 179
        '
        'ComboBox117
        '
        Me.ComboBox117.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox117.FormattingEnabled = True
        Me.ComboBox117.Location = New System.Drawing.Point(305, 508)
        Me.ComboBox117.Name = "ComboBox117"
        Me.ComboBox117.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox117.TabIndex = 178
        '
        'ComboBox118
        '
        Me.ComboBox118.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox118.FormattingEnabled = True
        Me.ComboBox118.Location = New System.Drawing.Point(239, 508)
        Me.ComboBox118.Name = "ComboBox118"
        Me.ComboBox118.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox118.TabIndex = 177
        '
        'ComboBox119
        '
        Me.ComboBox119.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox119.FormattingEnabled = True
        Me.ComboBox119.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox119.Location = New System.Drawing.Point(158, 508)
        Me.ComboBox119.Name = "ComboBox119"
        Me.ComboBox119.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox119.TabIndex = 176
        '
        'ComboBox120
        '
        Me.ComboBox120.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox120.FormattingEnabled = True
        Me.ComboBox120.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox120.Location = New System.Drawing.Point(95, 508)
        Me.ComboBox120.Name = "ComboBox120"
        Me.ComboBox120.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox120.TabIndex = 175
        '
        'ComboBox121
        '
        Me.ComboBox121.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox121.FormattingEnabled = True
        Me.ComboBox121.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox121.Location = New System.Drawing.Point(32, 508)
        Me.ComboBox121.Name = "ComboBox121"
        Me.ComboBox121.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox121.TabIndex = 174
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(753, 482)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(44, 16)
        Me.Label90.TabIndex = 172
        Me.Label90.Text = ".019%"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Enabled = False
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(434, 481)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(14, 16)
        Me.Label91.TabIndex = 170
        Me.Label91.Text = "x"
        '
        'ComboBox108
        '
        Me.ComboBox108.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox108.Enabled = False
        Me.ComboBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox108.FormattingEnabled = True
        Me.ComboBox108.Location = New System.Drawing.Point(451, 478)
        Me.ComboBox108.Name = "ComboBox108"
        Me.ComboBox108.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox108.TabIndex = 169
        '
        'ComboBox109
        '
        Me.ComboBox109.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox109.FormattingEnabled = True
        Me.ComboBox109.Location = New System.Drawing.Point(371, 478)
        Me.ComboBox109.Name = "ComboBox109"
        Me.ComboBox109.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox109.TabIndex = 168
        '
        'ComboBox110
        '
        Me.ComboBox110.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox110.FormattingEnabled = True
        Me.ComboBox110.Location = New System.Drawing.Point(305, 478)
        Me.ComboBox110.Name = "ComboBox110"
        Me.ComboBox110.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox110.TabIndex = 167
        '
        'ComboBox111
        '
        Me.ComboBox111.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox111.FormattingEnabled = True
        Me.ComboBox111.Location = New System.Drawing.Point(239, 478)
        Me.ComboBox111.Name = "ComboBox111"
        Me.ComboBox111.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox111.TabIndex = 166
        '
        'ComboBox112
        '
        Me.ComboBox112.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox112.FormattingEnabled = True
        Me.ComboBox112.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox112.Location = New System.Drawing.Point(158, 478)
        Me.ComboBox112.Name = "ComboBox112"
        Me.ComboBox112.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox112.TabIndex = 165
        '
        'ComboBox113
        '
        Me.ComboBox113.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox113.FormattingEnabled = True
        Me.ComboBox113.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox113.Location = New System.Drawing.Point(95, 478)
        Me.ComboBox113.Name = "ComboBox113"
        Me.ComboBox113.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox113.TabIndex = 164
        '
        'ComboBox114
        '
        Me.ComboBox114.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox114.FormattingEnabled = True
        Me.ComboBox114.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox114.Location = New System.Drawing.Point(32, 478)
        Me.ComboBox114.Name = "ComboBox114"
        Me.ComboBox114.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox114.TabIndex = 163
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(753, 452)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(44, 16)
        Me.Label87.TabIndex = 161
        Me.Label87.Text = ".019%"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Enabled = False
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(434, 451)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(14, 16)
        Me.Label88.TabIndex = 159
        Me.Label88.Text = "x"
        '
        'ComboBox101
        '
        Me.ComboBox101.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox101.Enabled = False
        Me.ComboBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox101.FormattingEnabled = True
        Me.ComboBox101.Location = New System.Drawing.Point(451, 448)
        Me.ComboBox101.Name = "ComboBox101"
        Me.ComboBox101.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox101.TabIndex = 158
        '
        'ComboBox102
        '
        Me.ComboBox102.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox102.FormattingEnabled = True
        Me.ComboBox102.Location = New System.Drawing.Point(371, 448)
        Me.ComboBox102.Name = "ComboBox102"
        Me.ComboBox102.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox102.TabIndex = 157
        '
        'ComboBox103
        '
        Me.ComboBox103.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox103.FormattingEnabled = True
        Me.ComboBox103.Location = New System.Drawing.Point(305, 448)
        Me.ComboBox103.Name = "ComboBox103"
        Me.ComboBox103.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox103.TabIndex = 156
        '
        'ComboBox104
        '
        Me.ComboBox104.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox104.FormattingEnabled = True
        Me.ComboBox104.Location = New System.Drawing.Point(239, 448)
        Me.ComboBox104.Name = "ComboBox104"
        Me.ComboBox104.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox104.TabIndex = 155
        '
        'ComboBox105
        '
        Me.ComboBox105.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox105.FormattingEnabled = True
        Me.ComboBox105.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox105.Location = New System.Drawing.Point(158, 448)
        Me.ComboBox105.Name = "ComboBox105"
        Me.ComboBox105.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox105.TabIndex = 154
        '
        'ComboBox106
        '
        Me.ComboBox106.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox106.FormattingEnabled = True
        Me.ComboBox106.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox106.Location = New System.Drawing.Point(95, 448)
        Me.ComboBox106.Name = "ComboBox106"
        Me.ComboBox106.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox106.TabIndex = 153
        '
        'ComboBox107
        '
        Me.ComboBox107.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox107.FormattingEnabled = True
        Me.ComboBox107.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox107.Location = New System.Drawing.Point(32, 448)
        Me.ComboBox107.Name = "ComboBox107"
        Me.ComboBox107.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox107.TabIndex = 152
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(753, 422)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(44, 16)
        Me.Label84.TabIndex = 150
        Me.Label84.Text = ".019%"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Enabled = False
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(434, 421)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(14, 16)
        Me.Label85.TabIndex = 148
        Me.Label85.Text = "x"
        '
        'ComboBox94
        '
        Me.ComboBox94.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox94.Enabled = False
        Me.ComboBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Location = New System.Drawing.Point(451, 418)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox94.TabIndex = 147
        '
        'ComboBox95
        '
        Me.ComboBox95.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox95.FormattingEnabled = True
        Me.ComboBox95.Location = New System.Drawing.Point(371, 418)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox95.TabIndex = 146
        '
        'ComboBox96
        '
        Me.ComboBox96.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox96.FormattingEnabled = True
        Me.ComboBox96.Location = New System.Drawing.Point(305, 418)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox96.TabIndex = 145
        '
        'ComboBox97
        '
        Me.ComboBox97.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox97.FormattingEnabled = True
        Me.ComboBox97.Location = New System.Drawing.Point(239, 418)
        Me.ComboBox97.Name = "ComboBox97"
        Me.ComboBox97.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox97.TabIndex = 144
        '
        'ComboBox98
        '
        Me.ComboBox98.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox98.FormattingEnabled = True
        Me.ComboBox98.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox98.Location = New System.Drawing.Point(158, 418)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox98.TabIndex = 143
        '
        'ComboBox99
        '
        Me.ComboBox99.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox99.FormattingEnabled = True
        Me.ComboBox99.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox99.Location = New System.Drawing.Point(95, 418)
        Me.ComboBox99.Name = "ComboBox99"
        Me.ComboBox99.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox99.TabIndex = 142
        '
        'ComboBox100
        '
        Me.ComboBox100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox100.FormattingEnabled = True
        Me.ComboBox100.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox100.Location = New System.Drawing.Point(32, 418)
        Me.ComboBox100.Name = "ComboBox100"
        Me.ComboBox100.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox100.TabIndex = 141
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(753, 392)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(44, 16)
        Me.Label81.TabIndex = 139
        Me.Label81.Text = ".019%"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Enabled = False
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(434, 391)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(14, 16)
        Me.Label82.TabIndex = 137
        Me.Label82.Text = "x"
        '
        'ComboBox87
        '
        Me.ComboBox87.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox87.Enabled = False
        Me.ComboBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Location = New System.Drawing.Point(451, 388)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox87.TabIndex = 136
        '
        'ComboBox88
        '
        Me.ComboBox88.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Location = New System.Drawing.Point(371, 388)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox88.TabIndex = 135
        '
        'ComboBox89
        '
        Me.ComboBox89.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Location = New System.Drawing.Point(305, 388)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox89.TabIndex = 134
        '
        'ComboBox90
        '
        Me.ComboBox90.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Location = New System.Drawing.Point(239, 388)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox90.TabIndex = 133
        '
        'ComboBox91
        '
        Me.ComboBox91.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox91.Location = New System.Drawing.Point(158, 388)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox91.TabIndex = 132
        '
        'ComboBox92
        '
        Me.ComboBox92.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox92.Location = New System.Drawing.Point(95, 388)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox92.TabIndex = 131
        '
        'ComboBox93
        '
        Me.ComboBox93.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {"-", "any", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox93.Location = New System.Drawing.Point(32, 388)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(47, 24)
        Me.ComboBox93.TabIndex = 130
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(753, 362)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(44, 16)
        Me.Label78.TabIndex = 128
        Me.Label78.Text = ".019%"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Enabled = False
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(434, 361)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(14, 16)
        Me.Label79.TabIndex = 126
        Me.Label79.Text = "x"
        '
        'ComboBox80
        '
        Me.ComboBox80.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox80.Enabled = False
        Me.ComboBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Location = New System.Drawing.Point(451, 358)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox80.TabIndex = 125
        '
        'ComboBox81
        '
        Me.ComboBox81.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Location = New System.Drawing.Point(371, 358)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(57, 24)
        Me.ComboBox81.TabIndex = 124
        '
        'ComboBox82
        '
        Me.ComboBox82.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Location = New System.Drawing.Point(305, 358)
    End Sub

#End Region
End Class
