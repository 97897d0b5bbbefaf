Partial Class PC_Host
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeStandaloneTabLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PC_Host))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(220, 17)
        Me.TextBox86.TabIndex = 338
        Me.TextBox86.Text = "Tone1"
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.Azure
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(5, 100)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(50, 13)
        Me.TextBox92.TabIndex = 337
        Me.TextBox92.Text = "Tone2"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.Azure
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(5, 122)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(50, 13)
        Me.TextBox100.TabIndex = 334
        Me.TextBox100.Text = "Tone3"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.Azure
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox90.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(5, 54)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(50, 13)
        Me.TextBox90.TabIndex = 329
        Me.TextBox90.Text = "Tone0"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.Azure
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(5, 78)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(50, 13)
        Me.TextBox93.TabIndex = 326
        Me.TextBox93.Text = "Tone1"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.Azure
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(218, 31)
        Me.TextBox89.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(90, 13)
        Me.TextBox89.TabIndex = 324
        Me.TextBox89.Text = "Interval(ms)"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.Azure
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(132, 31)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(80, 13)
        Me.TextBox87.TabIndex = 322
        Me.TextBox87.Text = "Time(ms)"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox37.Location = New System.Drawing.Point(698, 64)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(100, 15)
        Me.TextBox37.TabIndex = 262
        Me.TextBox37.Text = "KEYCODE"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox161.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(438, 62)
        Me.TextBox161.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(115, 15)
        Me.TextBox161.TabIndex = 260
        Me.TextBox161.Text = "Created Date"
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(2, 40)
        Me.TextBox160.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(160, 15)
        Me.TextBox160.TabIndex = 242
        Me.TextBox160.Text = "SoundROM Path"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Standalone_ROMcomment
        '
        Me.TextBox_Standalone_ROMcomment.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Standalone_ROMcomment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Standalone_ROMcomment.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Standalone_ROMcomment.Location = New System.Drawing.Point(171, 82)
        Me.TextBox_Standalone_ROMcomment.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Standalone_ROMcomment.Name = "TextBox_Standalone_ROMcomment"
        Me.TextBox_Standalone_ROMcomment.Size = New System.Drawing.Size(737, 20)
        Me.TextBox_Standalone_ROMcomment.TabIndex = 241
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox162.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(62, 85)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(100, 15)
        Me.TextBox162.TabIndex = 240
        Me.TextBox162.Text = "Comment"
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox165.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(282, 62)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(50, 15)
        Me.TextBox165.TabIndex = 258
        Me.TextBox165.Text = "Size"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox167.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox167.Location = New System.Drawing.Point(-15, 62)
        Me.TextBox167.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Size = New System.Drawing.Size(180, 15)
        Me.TextBox167.TabIndex = 257
        Me.TextBox167.Text = "Start Address  0x"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_StandaloneParameter
        '
        Me.TextBox_StandaloneParameter.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox_StandaloneParameter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_StandaloneParameter.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_StandaloneParameter.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox_StandaloneParameter.Location = New System.Drawing.Point(2, 2)
        Me.TextBox_StandaloneParameter.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_StandaloneParameter.Name = "TextBox_StandaloneParameter"
        Me.TextBox_StandaloneParameter.ReadOnly = True
        Me.TextBox_StandaloneParameter.Size = New System.Drawing.Size(900, 20)
        Me.TextBox_StandaloneParameter.TabIndex = 235
        Me.TextBox_StandaloneParameter.Text = "STEP2: Parameter Setting for Standalone(Set Tone Signal(if necessary))"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(362, 119)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(50, 17)
        Me.TextBox47.TabIndex = 139
        Me.TextBox47.Text = "CH1"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Azure
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.ComboBox_DiffVolume)
        Me.Panel6.Controls.Add(Me.TextBox117)
        Me.Panel6.Controls.Add(Me.TextBox51)
        Me.Panel6.Controls.Add(Me.TextBox114)
        Me.Panel6.Controls.Add(Me.TextBox115)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Volume_CH1_2)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Volume_CH1_1)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Volume_CH1_0)
        Me.Panel6.Controls.Add(Me.TextBox116)
        Me.Panel6.Controls.Add(Me.PictureBox25)
        Me.Panel6.Controls.Add(Me.PictureBox26)
        Me.Panel6.Controls.Add(Me.PictureBox27)
        Me.Panel6.Controls.Add(Me.PictureBox28)
        Me.Panel6.Controls.Add(Me.PictureBox37)
        Me.Panel6.Controls.Add(Me.PictureBox38)
        Me.Panel6.Controls.Add(Me.PictureBox39)
        Me.Panel6.Controls.Add(Me.PictureBox40)
        Me.Panel6.Controls.Add(Me.PictureBox60)
        Me.Panel6.Controls.Add(Me.PictureBox62)
        Me.Panel6.Controls.Add(Me.PictureBox64)
        Me.Panel6.Controls.Add(Me.PictureBox65)
        Me.Panel6.Controls.Add(Me.PictureBox66)
        Me.Panel6.Controls.Add(Me.PictureBox67)
        Me.Panel6.Controls.Add(Me.PictureBox68)
        Me.Panel6.Controls.Add(Me.PictureBox69)
        Me.Panel6.Controls.Add(Me.PictureBox70)
        Me.Panel6.Controls.Add(Me.PictureBox71)
        Me.Panel6.Controls.Add(Me.PictureBox72)
        Me.Panel6.Controls.Add(Me.PictureBox73)
        Me.Panel6.Controls.Add(Me.PictureBox74)
        Me.Panel6.Controls.Add(Me.PictureBox75)
        Me.Panel6.Controls.Add(Me.PictureBox76)
        Me.Panel6.Controls.Add(Me.PictureBox77)
        Me.Panel6.Controls.Add(Me.PictureBox78)
        Me.Panel6.Controls.Add(Me.PictureBox79)
        Me.Panel6.Controls.Add(Me.PictureBox80)
        Me.Panel6.Controls.Add(Me.PictureBox81)
        Me.Panel6.Controls.Add(Me.PictureBox82)
        Me.Panel6.Controls.Add(Me.PictureBox83)
        Me.Panel6.Controls.Add(Me.PictureBox84)
        Me.Panel6.Controls.Add(Me.PictureBox85)
        Me.Panel6.Controls.Add(Me.PictureBox86)
        Me.Panel6.Controls.Add(Me.PictureBox87)
        Me.Panel6.Controls.Add(Me.PictureBox88)
        Me.Panel6.Controls.Add(Me.PictureBox89)
        Me.Panel6.Controls.Add(Me.PictureBox90)
        Me.Panel6.Controls.Add(Me.PictureBox91)
        Me.Panel6.Controls.Add(Me.PictureBox92)
        Me.Panel6.Controls.Add(Me.PictureBox93)
        Me.Panel6.Controls.Add(Me.PictureBox94)
        Me.Panel6.Controls.Add(Me.PictureBox95)
        Me.Panel6.Controls.Add(Me.PictureBox96)
        Me.Panel6.Controls.Add(Me.PictureBox97)
        Me.Panel6.Controls.Add(Me.PictureBox98)
        Me.Panel6.Controls.Add(Me.PictureBox99)
        Me.Panel6.Controls.Add(Me.PictureBox100)
        Me.Panel6.Controls.Add(Me.PictureBox101)
        Me.Panel6.Controls.Add(Me.PictureBox102)
        Me.Panel6.Controls.Add(Me.PictureBox103)
        Me.Panel6.Controls.Add(Me.PictureBox104)
        Me.Panel6.Controls.Add(Me.PictureBox105)
        Me.Panel6.Controls.Add(Me.PictureBox106)
        Me.Panel6.Controls.Add(Me.PictureBox107)
        Me.Panel6.Controls.Add(Me.PictureBox108)
        Me.Panel6.Controls.Add(Me.PictureBox109)
        Me.Panel6.Controls.Add(Me.TextBox43)
        Me.Panel6.Controls.Add(Me.PictureBox110)
        Me.Panel6.Controls.Add(Me.PictureBox111)
        Me.Panel6.Controls.Add(Me.PictureBox112)
        Me.Panel6.Controls.Add(Me.PictureBox113)
        Me.Panel6.Controls.Add(Me.TextBox44)
        Me.Panel6.Controls.Add(Me.TextBox45)
        Me.Panel6.Controls.Add(Me.TextBox46)
        Me.Panel6.Controls.Add(Me.TextBox74)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_14)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_14)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_13)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_13)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_12)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_12)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_11)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_11)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_10)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_10)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_9)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_9)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_8)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_8)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_7)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_7)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_6)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_6)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_5)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_5)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_4)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_4)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_3)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_3)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_2)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_2)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_1)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_1)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH1_0)
        Me.Panel6.Controls.Add(Me.ComboBox_Standalone_Repeat_CH1_0)
        Me.Panel6.Controls.Add(Me.TextBox121)
        Me.Panel6.Controls.Add(Me.TextBox122)
        Me.Panel6.Controls.Add(Me.TextBox123)
        Me.Panel6.Controls.Add(Me.TextBox124)
        Me.Panel6.Controls.Add(Me.TextBox125)
        Me.Panel6.Controls.Add(Me.TextBox126)
        Me.Panel6.Controls.Add(Me.TextBox127)
        Me.Panel6.Controls.Add(Me.TextBox128)
        Me.Panel6.Controls.Add(Me.TextBox129)
        Me.Panel6.Controls.Add(Me.TextBox130)
        Me.Panel6.Controls.Add(Me.TextBox131)
        Me.Panel6.Controls.Add(Me.TextBox132)
        Me.Panel6.Controls.Add(Me.TextBox133)
        Me.Panel6.Controls.Add(Me.TextBox134)
        Me.Panel6.Controls.Add(Me.TextBox135)
        Me.Panel6.Controls.Add(Me.TextBox136)
        Me.Panel6.Controls.Add(Me.TextBox137)
        Me.Panel6.Location = New System.Drawing.Point(370, 126)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(350, 570)
        Me.Panel6.TabIndex = 234
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.Azure
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(5, 64)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox117.Multiline = True
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(60, 30)
        Me.TextBox117.TabIndex = 520
        Me.TextBox117.Text = "VolumeDiff"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.Azure
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox51.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(265, 18)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(65, 13)
        Me.TextBox51.TabIndex = 519
        Me.TextBox51.Text = "Small"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.Azure
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox114.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(171, 18)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(65, 13)
        Me.TextBox114.TabIndex = 518
        Me.TextBox114.Text = "Normal"
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.Azure
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(79, 18)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(65, 13)
        Me.TextBox115.TabIndex = 517
        Me.TextBox115.Text = "Loud"
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.Azure
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(-4, 38)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(65, 13)
        Me.TextBox116.TabIndex = 513
        Me.TextBox116.Text = "Volume"
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox25
        '
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.ErrorImage = Nothing
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(123, 531)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 512
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.ErrorImage = Nothing
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.InitialImage = Nothing
        Me.PictureBox26.Location = New System.Drawing.Point(83, 531)
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 511
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.InitialImage = Nothing
        Me.PictureBox27.Location = New System.Drawing.Point(43, 531)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 510
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.InitialImage = Nothing
        Me.PictureBox28.Location = New System.Drawing.Point(3, 531)
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 509
        Me.PictureBox28.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox37.ErrorImage = Nothing
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(83, 502)
        Me.PictureBox37.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 508
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox38.ErrorImage = Nothing
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.InitialImage = Nothing
        Me.PictureBox38.Location = New System.Drawing.Point(123, 502)
        Me.PictureBox38.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 507
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.InitialImage = Nothing
        Me.PictureBox39.Location = New System.Drawing.Point(43, 502)
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 506
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.InitialImage = Nothing
        Me.PictureBox40.Location = New System.Drawing.Point(3, 502)
        Me.PictureBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 505
        Me.PictureBox40.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox60.ErrorImage = Nothing
        Me.PictureBox60.Image = CType(resources.GetObject("PictureBox60.Image"), System.Drawing.Image)
        Me.PictureBox60.Location = New System.Drawing.Point(123, 475)
        Me.PictureBox60.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox60.TabIndex = 504
        Me.PictureBox60.TabStop = False
        '
        'PictureBox62
        '
        Me.PictureBox62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox62.ErrorImage = Nothing
        Me.PictureBox62.Image = CType(resources.GetObject("PictureBox62.Image"), System.Drawing.Image)
        Me.PictureBox62.InitialImage = Nothing
        Me.PictureBox62.Location = New System.Drawing.Point(83, 475)
        Me.PictureBox62.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox62.TabIndex = 503
        Me.PictureBox62.TabStop = False
        '
        'PictureBox64
        '
        Me.PictureBox64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox64.Image = CType(resources.GetObject("PictureBox64.Image"), System.Drawing.Image)
        Me.PictureBox64.InitialImage = Nothing
        Me.PictureBox64.Location = New System.Drawing.Point(43, 475)
        Me.PictureBox64.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox64.TabIndex = 502
        Me.PictureBox64.TabStop = False
        '
        'PictureBox65
        '
        Me.PictureBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox65.Image = CType(resources.GetObject("PictureBox65.Image"), System.Drawing.Image)
        Me.PictureBox65.InitialImage = Nothing
        Me.PictureBox65.Location = New System.Drawing.Point(3, 475)
        Me.PictureBox65.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox65.TabIndex = 501
        Me.PictureBox65.TabStop = False
        '
        'PictureBox66
        '
        Me.PictureBox66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox66.ErrorImage = Nothing
        Me.PictureBox66.Image = CType(resources.GetObject("PictureBox66.Image"), System.Drawing.Image)
        Me.PictureBox66.Location = New System.Drawing.Point(83, 448)
        Me.PictureBox66.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox66.TabIndex = 500
        Me.PictureBox66.TabStop = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox67.ErrorImage = Nothing
        Me.PictureBox67.Image = CType(resources.GetObject("PictureBox67.Image"), System.Drawing.Image)
        Me.PictureBox67.InitialImage = Nothing
        Me.PictureBox67.Location = New System.Drawing.Point(123, 448)
        Me.PictureBox67.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox67.TabIndex = 499
        Me.PictureBox67.TabStop = False
        '
        'PictureBox68
        '
        Me.PictureBox68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox68.Image = CType(resources.GetObject("PictureBox68.Image"), System.Drawing.Image)
        Me.PictureBox68.InitialImage = Nothing
        Me.PictureBox68.Location = New System.Drawing.Point(43, 448)
        Me.PictureBox68.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox68.TabIndex = 498
        Me.PictureBox68.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox69.Image = CType(resources.GetObject("PictureBox69.Image"), System.Drawing.Image)
        Me.PictureBox69.InitialImage = Nothing
        Me.PictureBox69.Location = New System.Drawing.Point(3, 448)
        Me.PictureBox69.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox69.TabIndex = 497
        Me.PictureBox69.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox70.ErrorImage = Nothing
        Me.PictureBox70.Image = CType(resources.GetObject("PictureBox70.Image"), System.Drawing.Image)
        Me.PictureBox70.Location = New System.Drawing.Point(123, 419)
        Me.PictureBox70.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox70.TabIndex = 496
        Me.PictureBox70.TabStop = False
        '
        'PictureBox71
        '
        Me.PictureBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox71.ErrorImage = Nothing
        Me.PictureBox71.Image = CType(resources.GetObject("PictureBox71.Image"), System.Drawing.Image)
        Me.PictureBox71.InitialImage = Nothing
        Me.PictureBox71.Location = New System.Drawing.Point(83, 419)
        Me.PictureBox71.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox71.TabIndex = 495
        Me.PictureBox71.TabStop = False
        '
        'PictureBox72
        '
        Me.PictureBox72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox72.Image = CType(resources.GetObject("PictureBox72.Image"), System.Drawing.Image)
        Me.PictureBox72.InitialImage = Nothing
        Me.PictureBox72.Location = New System.Drawing.Point(43, 419)
        Me.PictureBox72.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox72.TabIndex = 494
        Me.PictureBox72.TabStop = False
        '
        'PictureBox73
        '
        Me.PictureBox73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox73.Image = CType(resources.GetObject("PictureBox73.Image"), System.Drawing.Image)
        Me.PictureBox73.InitialImage = Nothing
        Me.PictureBox73.Location = New System.Drawing.Point(3, 419)
        Me.PictureBox73.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox73.TabIndex = 493
        Me.PictureBox73.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox74.ErrorImage = Nothing
        Me.PictureBox74.Image = CType(resources.GetObject("PictureBox74.Image"), System.Drawing.Image)
        Me.PictureBox74.Location = New System.Drawing.Point(83, 391)
        Me.PictureBox74.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox74.TabIndex = 492
        Me.PictureBox74.TabStop = False
        '
        'PictureBox75
        '
        Me.PictureBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox75.ErrorImage = Nothing
        Me.PictureBox75.Image = CType(resources.GetObject("PictureBox75.Image"), System.Drawing.Image)
        Me.PictureBox75.InitialImage = Nothing
        Me.PictureBox75.Location = New System.Drawing.Point(123, 391)
        Me.PictureBox75.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox75.TabIndex = 491
        Me.PictureBox75.TabStop = False
        '
        'PictureBox76
        '
        Me.PictureBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox76.Image = CType(resources.GetObject("PictureBox76.Image"), System.Drawing.Image)
        Me.PictureBox76.InitialImage = Nothing
        Me.PictureBox76.Location = New System.Drawing.Point(43, 391)
        Me.PictureBox76.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox76.TabIndex = 490
        Me.PictureBox76.TabStop = False
        '
        'PictureBox77
        '
        Me.PictureBox77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox77.Image = CType(resources.GetObject("PictureBox77.Image"), System.Drawing.Image)
        Me.PictureBox77.InitialImage = Nothing
        Me.PictureBox77.Location = New System.Drawing.Point(3, 391)
        Me.PictureBox77.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox77.TabIndex = 489
        Me.PictureBox77.TabStop = False
        '
        'PictureBox78
        '
        Me.PictureBox78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox78.ErrorImage = Nothing
        Me.PictureBox78.Image = CType(resources.GetObject("PictureBox78.Image"), System.Drawing.Image)
        Me.PictureBox78.Location = New System.Drawing.Point(123, 362)
        Me.PictureBox78.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox78.TabIndex = 488
        Me.PictureBox78.TabStop = False
        '
        'PictureBox79
        '
        Me.PictureBox79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox79.ErrorImage = Nothing
        Me.PictureBox79.Image = CType(resources.GetObject("PictureBox79.Image"), System.Drawing.Image)
        Me.PictureBox79.InitialImage = Nothing
        Me.PictureBox79.Location = New System.Drawing.Point(83, 362)
        Me.PictureBox79.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox79.TabIndex = 487
        Me.PictureBox79.TabStop = False
        '
        'PictureBox80
        '
        Me.PictureBox80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox80.Image = CType(resources.GetObject("PictureBox80.Image"), System.Drawing.Image)
        Me.PictureBox80.InitialImage = Nothing
        Me.PictureBox80.Location = New System.Drawing.Point(43, 362)
        Me.PictureBox80.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox80.TabIndex = 486
        Me.PictureBox80.TabStop = False
        '
        'PictureBox81
        '
        Me.PictureBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox81.Image = CType(resources.GetObject("PictureBox81.Image"), System.Drawing.Image)
        Me.PictureBox81.InitialImage = Nothing
        Me.PictureBox81.Location = New System.Drawing.Point(3, 362)
        Me.PictureBox81.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox81.TabIndex = 485
        Me.PictureBox81.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox82.ErrorImage = Nothing
        Me.PictureBox82.Image = CType(resources.GetObject("PictureBox82.Image"), System.Drawing.Image)
        Me.PictureBox82.Location = New System.Drawing.Point(83, 335)
        Me.PictureBox82.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox82.TabIndex = 484
        Me.PictureBox82.TabStop = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox83.ErrorImage = Nothing
        Me.PictureBox83.Image = CType(resources.GetObject("PictureBox83.Image"), System.Drawing.Image)
        Me.PictureBox83.InitialImage = Nothing
        Me.PictureBox83.Location = New System.Drawing.Point(123, 335)
        Me.PictureBox83.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox83.TabIndex = 483
        Me.PictureBox83.TabStop = False
        '
        'PictureBox84
        '
        Me.PictureBox84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox84.Image = CType(resources.GetObject("PictureBox84.Image"), System.Drawing.Image)
        Me.PictureBox84.InitialImage = Nothing
        Me.PictureBox84.Location = New System.Drawing.Point(43, 335)
        Me.PictureBox84.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox84.TabIndex = 482
        Me.PictureBox84.TabStop = False
        '
        'PictureBox85
        '
        Me.PictureBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox85.Image = CType(resources.GetObject("PictureBox85.Image"), System.Drawing.Image)
        Me.PictureBox85.InitialImage = Nothing
        Me.PictureBox85.Location = New System.Drawing.Point(3, 335)
        Me.PictureBox85.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox85.TabIndex = 481
        Me.PictureBox85.TabStop = False
        '
        'PictureBox86
        '
        Me.PictureBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox86.ErrorImage = Nothing
        Me.PictureBox86.Image = CType(resources.GetObject("PictureBox86.Image"), System.Drawing.Image)
        Me.PictureBox86.Location = New System.Drawing.Point(123, 308)
        Me.PictureBox86.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox86.TabIndex = 480
        Me.PictureBox86.TabStop = False
        '
        'PictureBox87
        '
        Me.PictureBox87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox87.ErrorImage = Nothing
        Me.PictureBox87.Image = CType(resources.GetObject("PictureBox87.Image"), System.Drawing.Image)
        Me.PictureBox87.InitialImage = Nothing
        Me.PictureBox87.Location = New System.Drawing.Point(83, 308)
        Me.PictureBox87.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox87.TabIndex = 479
        Me.PictureBox87.TabStop = False
        '
        'PictureBox88
        '
        Me.PictureBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox88.Image = CType(resources.GetObject("PictureBox88.Image"), System.Drawing.Image)
        Me.PictureBox88.InitialImage = Nothing
        Me.PictureBox88.Location = New System.Drawing.Point(43, 308)
        Me.PictureBox88.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox88.TabIndex = 478
        Me.PictureBox88.TabStop = False
        '
        'PictureBox89
        '
        Me.PictureBox89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox89.Image = CType(resources.GetObject("PictureBox89.Image"), System.Drawing.Image)
        Me.PictureBox89.InitialImage = Nothing
        Me.PictureBox89.Location = New System.Drawing.Point(3, 308)
        Me.PictureBox89.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox89.TabIndex = 477
        Me.PictureBox89.TabStop = False
        '
        'PictureBox90
        '
        Me.PictureBox90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox90.ErrorImage = Nothing
        Me.PictureBox90.Image = CType(resources.GetObject("PictureBox90.Image"), System.Drawing.Image)
        Me.PictureBox90.Location = New System.Drawing.Point(83, 279)
        Me.PictureBox90.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox90.TabIndex = 476
        Me.PictureBox90.TabStop = False
        '
        'PictureBox91
        '
        Me.PictureBox91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox91.ErrorImage = Nothing
        Me.PictureBox91.Image = CType(resources.GetObject("PictureBox91.Image"), System.Drawing.Image)
        Me.PictureBox91.InitialImage = Nothing
        Me.PictureBox91.Location = New System.Drawing.Point(123, 279)
        Me.PictureBox91.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox91.TabIndex = 475
        Me.PictureBox91.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox92.Image = CType(resources.GetObject("PictureBox92.Image"), System.Drawing.Image)
        Me.PictureBox92.InitialImage = Nothing
        Me.PictureBox92.Location = New System.Drawing.Point(43, 279)
        Me.PictureBox92.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox92.TabIndex = 474
        Me.PictureBox92.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox93.Image = CType(resources.GetObject("PictureBox93.Image"), System.Drawing.Image)
        Me.PictureBox93.InitialImage = Nothing
        Me.PictureBox93.Location = New System.Drawing.Point(3, 279)
        Me.PictureBox93.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox93.TabIndex = 473
        Me.PictureBox93.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox94.ErrorImage = Nothing
        Me.PictureBox94.Image = CType(resources.GetObject("PictureBox94.Image"), System.Drawing.Image)
        Me.PictureBox94.Location = New System.Drawing.Point(123, 251)
        Me.PictureBox94.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox94.TabIndex = 472
        Me.PictureBox94.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox95.ErrorImage = Nothing
        Me.PictureBox95.Image = CType(resources.GetObject("PictureBox95.Image"), System.Drawing.Image)
        Me.PictureBox95.InitialImage = Nothing
        Me.PictureBox95.Location = New System.Drawing.Point(83, 251)
        Me.PictureBox95.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox95.TabIndex = 471
        Me.PictureBox95.TabStop = False
        '
        'PictureBox96
        '
        Me.PictureBox96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox96.Image = CType(resources.GetObject("PictureBox96.Image"), System.Drawing.Image)
        Me.PictureBox96.InitialImage = Nothing
        Me.PictureBox96.Location = New System.Drawing.Point(43, 251)
        Me.PictureBox96.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox96.TabIndex = 470
        Me.PictureBox96.TabStop = False
        '
        'PictureBox97
        '
        Me.PictureBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox97.Image = CType(resources.GetObject("PictureBox97.Image"), System.Drawing.Image)
        Me.PictureBox97.InitialImage = Nothing
        Me.PictureBox97.Location = New System.Drawing.Point(3, 251)
        Me.PictureBox97.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox97.TabIndex = 469
        Me.PictureBox97.TabStop = False
        '
        'PictureBox98
        '
        Me.PictureBox98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox98.ErrorImage = Nothing
        Me.PictureBox98.Image = CType(resources.GetObject("PictureBox98.Image"), System.Drawing.Image)
        Me.PictureBox98.Location = New System.Drawing.Point(83, 222)
        Me.PictureBox98.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox98.TabIndex = 468
        Me.PictureBox98.TabStop = False
        '
        'PictureBox99
        '
        Me.PictureBox99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox99.ErrorImage = Nothing
        Me.PictureBox99.Image = CType(resources.GetObject("PictureBox99.Image"), System.Drawing.Image)
        Me.PictureBox99.InitialImage = Nothing
        Me.PictureBox99.Location = New System.Drawing.Point(123, 222)
        Me.PictureBox99.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox99.TabIndex = 467
        Me.PictureBox99.TabStop = False
        '
        'PictureBox100
        '
        Me.PictureBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox100.Image = CType(resources.GetObject("PictureBox100.Image"), System.Drawing.Image)
        Me.PictureBox100.InitialImage = Nothing
        Me.PictureBox100.Location = New System.Drawing.Point(43, 222)
        Me.PictureBox100.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox100.TabIndex = 466
        Me.PictureBox100.TabStop = False
        '
        'PictureBox101
        '
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox101.Image = CType(resources.GetObject("PictureBox101.Image"), System.Drawing.Image)
        Me.PictureBox101.InitialImage = Nothing
        Me.PictureBox101.Location = New System.Drawing.Point(3, 222)
        Me.PictureBox101.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox101.TabIndex = 465
        Me.PictureBox101.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox102.ErrorImage = Nothing
        Me.PictureBox102.Image = CType(resources.GetObject("PictureBox102.Image"), System.Drawing.Image)
        Me.PictureBox102.Location = New System.Drawing.Point(123, 195)
        Me.PictureBox102.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox102.TabIndex = 464
        Me.PictureBox102.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox103.ErrorImage = Nothing
        Me.PictureBox103.Image = CType(resources.GetObject("PictureBox103.Image"), System.Drawing.Image)
        Me.PictureBox103.InitialImage = Nothing
        Me.PictureBox103.Location = New System.Drawing.Point(83, 195)
        Me.PictureBox103.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox103.TabIndex = 463
        Me.PictureBox103.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
