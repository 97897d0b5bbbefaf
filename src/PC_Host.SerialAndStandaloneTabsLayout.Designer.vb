Partial Class PC_Host
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSerialAndStandaloneTabsLayout()
        Me.TextBox172.Text = "Created Date"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.Azure
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(338, 29)
        Me.TextBox174.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(50, 15)
        Me.TextBox174.TabIndex = 256
        Me.TextBox174.Text = "Size"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.Azure
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(16, 29)
        Me.TextBox145.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(180, 15)
        Me.TextBox145.TabIndex = 98
        Me.TextBox145.Text = "Start Address"
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.Azure
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(34, 6)
        Me.TextBox146.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Size = New System.Drawing.Size(160, 15)
        Me.TextBox146.TabIndex = 102
        Me.TextBox146.Text = "Path"
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.Azure
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(94, 52)
        Me.TextBox148.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(100, 15)
        Me.TextBox148.TabIndex = 100
        Me.TextBox148.Text = "Comment"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(32, 112)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(130, 17)
        Me.TextBox5.TabIndex = 108
        Me.TextBox5.Text = "SoundROM1"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Azure
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Button_Clear1)
        Me.Panel8.Controls.Add(Me.button_Serial_Save_add1)
        Me.Panel8.Controls.Add(Me.button_Serial_Search_add1)
        Me.Panel8.Controls.Add(Me.button_Serial_ExeWrite1)
        Me.Panel8.Controls.Add(Me.TextBox_Serial_comment_add1)
        Me.Panel8.Controls.Add(Me.TextBox_KEYCODE1)
        Me.Panel8.Controls.Add(Me.TextBox35)
        Me.Panel8.Controls.Add(Me.ComboBox_Serial_WriteAddress1)
        Me.Panel8.Controls.Add(Me.TextBox_Serial_Date1)
        Me.Panel8.Controls.Add(Me.TextBox168)
        Me.Panel8.Controls.Add(Me.TextBox_Serial_Size1)
        Me.Panel8.Controls.Add(Me.TextBox170)
        Me.Panel8.Controls.Add(Me.TextBox_Serial_SoundROM1)
        Me.Panel8.Controls.Add(Me.TextBox49)
        Me.Panel8.Controls.Add(Me.TextBox63)
        Me.Panel8.Controls.Add(Me.TextBox83)
        Me.Panel8.Location = New System.Drawing.Point(42, 118)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1024, 76)
        Me.Panel8.TabIndex = 107
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.Azure
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox35.Location = New System.Drawing.Point(575, 52)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(100, 15)
        Me.TextBox35.TabIndex = 262
        Me.TextBox35.Text = "KEYCODE"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.Azure
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox168.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox168.Location = New System.Drawing.Point(502, 29)
        Me.TextBox168.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Size = New System.Drawing.Size(115, 15)
        Me.TextBox168.TabIndex = 258
        Me.TextBox168.Text = "Created Date"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.Azure
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox170.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox170.Location = New System.Drawing.Point(338, 29)
        Me.TextBox170.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.ReadOnly = True
        Me.TextBox170.Size = New System.Drawing.Size(50, 15)
        Me.TextBox170.TabIndex = 256
        Me.TextBox170.Text = "Size"
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.Azure
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(16, 29)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(180, 15)
        Me.TextBox49.TabIndex = 98
        Me.TextBox49.Text = "Start Address"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.Azure
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(31, 6)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(160, 15)
        Me.TextBox63.TabIndex = 102
        Me.TextBox63.Text = "Path"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.Azure
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(94, 52)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(100, 15)
        Me.TextBox83.TabIndex = 100
        Me.TextBox83.Text = "Comment"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(32, 28)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(130, 17)
        Me.TextBox57.TabIndex = 106
        Me.TextBox57.Text = "SoundROM0"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Azure
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button_Clear0)
        Me.Panel4.Controls.Add(Me.button_Serial_Save_add0)
        Me.Panel4.Controls.Add(Me.button_Serial_Search_add0)
        Me.Panel4.Controls.Add(Me.button_Serial_ExeWrite0)
        Me.Panel4.Controls.Add(Me.TextBox_Serial_comment_add0)
        Me.Panel4.Controls.Add(Me.TextBox_KEYCODE0)
        Me.Panel4.Controls.Add(Me.TextBox36)
        Me.Panel4.Controls.Add(Me.ComboBox_Serial_WriteAddress0)
        Me.Panel4.Controls.Add(Me.TextBox_Serial_Date0)
        Me.Panel4.Controls.Add(Me.TextBox166)
        Me.Panel4.Controls.Add(Me.TextBox_Serial_Size0)
        Me.Panel4.Controls.Add(Me.TextBox163)
        Me.Panel4.Controls.Add(Me.TextBox_Serial_SoundROM0)
        Me.Panel4.Controls.Add(Me.TextBox76)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.TextBox78)
        Me.Panel4.Location = New System.Drawing.Point(42, 34)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1024, 76)
        Me.Panel4.TabIndex = 105
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.Azure
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox36.Location = New System.Drawing.Point(575, 52)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(100, 15)
        Me.TextBox36.TabIndex = 260
        Me.TextBox36.Text = "KEYCODE"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.Azure
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox166.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(502, 29)
        Me.TextBox166.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(115, 15)
        Me.TextBox166.TabIndex = 254
        Me.TextBox166.Text = "Created Date"
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.Azure
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox163.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(338, 29)
        Me.TextBox163.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.Size = New System.Drawing.Size(50, 15)
        Me.TextBox163.TabIndex = 106
        Me.TextBox163.Text = "Size"
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.Azure
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(16, 29)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(180, 15)
        Me.TextBox76.TabIndex = 98
        Me.TextBox76.Text = "Start Address"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Azure
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(34, 6)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(160, 15)
        Me.TextBox1.TabIndex = 102
        Me.TextBox1.Text = "Path"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.Azure
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(94, 52)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(100, 15)
        Me.TextBox78.TabIndex = 100
        Me.TextBox78.Text = "Comment"
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_WriteSoundROM
        '
        Me.TextBox_WriteSoundROM.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox_WriteSoundROM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_WriteSoundROM.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_WriteSoundROM.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox_WriteSoundROM.Location = New System.Drawing.Point(2, 2)
        Me.TextBox_WriteSoundROM.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_WriteSoundROM.Name = "TextBox_WriteSoundROM"
        Me.TextBox_WriteSoundROM.ReadOnly = True
        Me.TextBox_WriteSoundROM.Size = New System.Drawing.Size(350, 20)
        Me.TextBox_WriteSoundROM.TabIndex = 19
        Me.TextBox_WriteSoundROM.Text = "STEP2: Read/Write SoundROM"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.LightCyan
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.TextBox29)
        Me.Panel7.Controls.Add(Me.Panel1)
        Me.Panel7.Controls.Add(Me.TextBox65)
        Me.Panel7.Controls.Add(Me.Panel11)
        Me.Panel7.Controls.Add(Me.TextBox68)
        Me.Panel7.Controls.Add(Me.Panel12)
        Me.Panel7.Controls.Add(Me.TextBox_SoundPlayControl)
        Me.Panel7.Location = New System.Drawing.Point(6, 388)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1078, 268)
        Me.Panel7.TabIndex = 14
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(38, 32)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(130, 17)
        Me.TextBox29.TabIndex = 117
        Me.TextBox29.Text = "Initial Setting"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button_Set_SoundROM)
        Me.Panel1.Controls.Add(Me.TextBox62)
        Me.Panel1.Controls.Add(Me.ComboBox_PlayAddress)
        Me.Panel1.Controls.Add(Me.Button_Set_KEYCODE)
        Me.Panel1.Location = New System.Drawing.Point(42, 40)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 77)
        Me.Panel1.TabIndex = 116
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.Azure
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox62.Location = New System.Drawing.Point(109, 12)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(180, 15)
        Me.TextBox62.TabIndex = 265
        Me.TextBox62.Text = "Target SoundROM"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(559, 128)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(50, 17)
        Me.TextBox65.TabIndex = 45
        Me.TextBox65.Text = "CH1"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Azure
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.button_Mute_CH1)
        Me.Panel11.Controls.Add(Me.button_Play_CH1)
        Me.Panel11.Controls.Add(Me.button_Stop_CH1)
        Me.Panel11.Controls.Add(Me.ComboBox_Serial_Repeat_CH1)
        Me.Panel11.Controls.Add(Me.TextBox73)
        Me.Panel11.Controls.Add(Me.Button_Down3db_CH1)
        Me.Panel11.Controls.Add(Me.Button_Up3db_CH1)
        Me.Panel11.Controls.Add(Me.ComboBox_Serial_Volume_CH1)
        Me.Panel11.Controls.Add(Me.TextBox66)
        Me.Panel11.Controls.Add(Me.ComboBox_Serial_SeqNo_CH1)
        Me.Panel11.Controls.Add(Me.TextBox67)
        Me.Panel11.Location = New System.Drawing.Point(566, 131)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(500, 130)
        Me.Panel11.TabIndex = 46
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.Azure
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(25, 39)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(80, 15)
        Me.TextBox73.TabIndex = 55
        Me.TextBox73.Text = "Repeat"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.Azure
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(25, 60)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(80, 15)
        Me.TextBox66.TabIndex = 22
        Me.TextBox66.Text = "Volume"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.Azure
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(25, 16)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(80, 15)
        Me.TextBox67.TabIndex = 15
        Me.TextBox67.Text = "Seq No."
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(38, 128)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(50, 17)
        Me.TextBox68.TabIndex = 43
        Me.TextBox68.Text = "CH0"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Azure
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.button_Mute_CH0)
        Me.Panel12.Controls.Add(Me.button_Play_CH0)
        Me.Panel12.Controls.Add(Me.button_Stop_CH0)
        Me.Panel12.Controls.Add(Me.ComboBox_Serial_Repeat_CH0)
        Me.Panel12.Controls.Add(Me.TextBox64)
        Me.Panel12.Controls.Add(Me.Button_Down3db_CH0)
        Me.Panel12.Controls.Add(Me.Button_Up3db_CH0)
        Me.Panel12.Controls.Add(Me.ComboBox_Serial_Pitch)
        Me.Panel12.Controls.Add(Me.TextBox_Pitch)
        Me.Panel12.Controls.Add(Me.ComboBox_Serial_Speed)
        Me.Panel12.Controls.Add(Me.TextBox60)
        Me.Panel12.Controls.Add(Me.ComboBox_Serial_Volume_CH0)
        Me.Panel12.Controls.Add(Me.TextBox69)
        Me.Panel12.Controls.Add(Me.ComboBox_Serial_SeqNo_CH0)
        Me.Panel12.Controls.Add(Me.TextBox70)
        Me.Panel12.Location = New System.Drawing.Point(42, 131)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(500, 130)
        Me.Panel12.TabIndex = 44
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.Azure
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(25, 38)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(80, 15)
        Me.TextBox64.TabIndex = 57
        Me.TextBox64.Text = "Repeat"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.Azure
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(25, 82)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(80, 15)
        Me.TextBox60.TabIndex = 34
        Me.TextBox60.Text = "Speed"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.Azure
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(25, 60)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(80, 15)
        Me.TextBox69.TabIndex = 22
        Me.TextBox69.Text = "Volume"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.Azure
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(25, 16)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(80, 15)
        Me.TextBox70.TabIndex = 15
        Me.TextBox70.Text = "Seq No."
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_SoundPlayControl
        '
        Me.TextBox_SoundPlayControl.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox_SoundPlayControl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_SoundPlayControl.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_SoundPlayControl.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox_SoundPlayControl.Location = New System.Drawing.Point(2, 2)
        Me.TextBox_SoundPlayControl.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_SoundPlayControl.Name = "TextBox_SoundPlayControl"
        Me.TextBox_SoundPlayControl.Size = New System.Drawing.Size(400, 20)
        Me.TextBox_SoundPlayControl.TabIndex = 19
        Me.TextBox_SoundPlayControl.Text = "STEP3: Sound Play Control"
        '
        'Standalone
        '
        Me.Standalone.BackColor = System.Drawing.Color.LightBlue
        Me.Standalone.Controls.Add(Me.Panel28)
        Me.Standalone.Controls.Add(Me.Panel27)
        Me.Standalone.Controls.Add(Me.Panel22)
        Me.Standalone.Controls.Add(Me.Panel21)
        Me.Standalone.Controls.Add(Me.Panel3)
        Me.Standalone.Location = New System.Drawing.Point(4, 27)
        Me.Standalone.Margin = New System.Windows.Forms.Padding(2)
        Me.Standalone.Name = "Standalone"
        Me.Standalone.Padding = New System.Windows.Forms.Padding(2)
        Me.Standalone.Size = New System.Drawing.Size(1092, 835)
        Me.Standalone.TabIndex = 1
        Me.Standalone.Text = "Standalone"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.LightCyan
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.TextBox118)
        Me.Panel28.Controls.Add(Me.button_Standalone_Save)
        Me.Panel28.Location = New System.Drawing.Point(5, 720)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(162, 104)
        Me.Panel28.TabIndex = 20
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox118.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox118.Location = New System.Drawing.Point(2, 2)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(150, 20)
        Me.TextBox118.TabIndex = 10
        Me.TextBox118.Text = "STEP3: Save"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.LightCyan
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Controls.Add(Me.button_Standalone_ExeWriteParameter)
        Me.Panel27.Controls.Add(Me.TextBox81)
        Me.Panel27.Location = New System.Drawing.Point(478, 720)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(300, 104)
        Me.Panel27.TabIndex = 19
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox81.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox81.Location = New System.Drawing.Point(2, 2)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox81.Multiline = True
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(288, 22)
        Me.TextBox81.TabIndex = 10
        Me.TextBox81.Text = "STEP5: Write Parameter"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.LightCyan
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel22.Controls.Add(Me.button_Standalone_ExeWrite)
        Me.Panel22.Controls.Add(Me.TextBox79)
        Me.Panel22.Location = New System.Drawing.Point(782, 720)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(300, 104)
        Me.Panel22.TabIndex = 18
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox79.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox79.Location = New System.Drawing.Point(2, 2)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox79.Multiline = True
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(288, 22)
        Me.TextBox79.TabIndex = 10
        Me.TextBox79.Text = "STEP6: Write SoundROM"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.LightCyan
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.button_CreateParameter)
        Me.Panel21.Controls.Add(Me.TextBox91)
        Me.Panel21.Location = New System.Drawing.Point(172, 720)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(300, 104)
        Me.Panel21.TabIndex = 17
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox91.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox91.Location = New System.Drawing.Point(2, 2)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(300, 20)
        Me.TextBox91.TabIndex = 10
        Me.TextBox91.Text = "STEP4: Create Parameter"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightCyan
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Standalone_clear)
        Me.Panel3.Controls.Add(Me.TextBox_Standalone_WriteAddress)
        Me.Panel3.Controls.Add(Me.Panel23)
        Me.Panel3.Controls.Add(Me.TextBox_Standalone_Date)
        Me.Panel3.Controls.Add(Me.button_Standalone_Search)
        Me.Panel3.Controls.Add(Me.TextBox_KEYCODE_standalone)
        Me.Panel3.Controls.Add(Me.TextBox37)
        Me.Panel3.Controls.Add(Me.TextBox_Standalone_SoundROM)
        Me.Panel3.Controls.Add(Me.TextBox161)
        Me.Panel3.Controls.Add(Me.TextBox160)
        Me.Panel3.Controls.Add(Me.TextBox_Standalone_ROMcomment)
        Me.Panel3.Controls.Add(Me.TextBox_Standalone_Size)
        Me.Panel3.Controls.Add(Me.TextBox162)
        Me.Panel3.Controls.Add(Me.TextBox165)
        Me.Panel3.Controls.Add(Me.TextBox167)
        Me.Panel3.Controls.Add(Me.TextBox_StandaloneParameter)
        Me.Panel3.Controls.Add(Me.TextBox47)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.TextBox8)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Location = New System.Drawing.Point(5, 4)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1080, 710)
        Me.Panel3.TabIndex = 8
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.LightCyan
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.TextBox82)
        Me.Panel23.Controls.Add(Me.Panel26)
        Me.Panel23.Controls.Add(Me.Panel25)
        Me.Panel23.Controls.Add(Me.Panel24)
        Me.Panel23.Location = New System.Drawing.Point(732, 126)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(335, 570)
        Me.Panel23.TabIndex = 274
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(2, 8)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(300, 17)
        Me.TextBox82.TabIndex = 322
        Me.TextBox82.Text = "Tone Generator(if necessary)"
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Azure
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.TextBox103)
        Me.Panel26.Controls.Add(Me.TextBox104)
        Me.Panel26.Controls.Add(Me.ComboBoxInterval3_3)
        Me.Panel26.Controls.Add(Me.ComboBoxTime3_3)
        Me.Panel26.Controls.Add(Me.ComboBoxFrequency3_3)
        Me.Panel26.Controls.Add(Me.TextBox105)
        Me.Panel26.Controls.Add(Me.ComboBoxInterval3_2)
        Me.Panel26.Controls.Add(Me.ComboBoxTime3_2)
        Me.Panel26.Controls.Add(Me.ComboBoxFrequency3_2)
        Me.Panel26.Controls.Add(Me.TextBox106)
        Me.Panel26.Controls.Add(Me.ComboBoxInterval3_1)
        Me.Panel26.Controls.Add(Me.ComboBoxTime3_1)
        Me.Panel26.Controls.Add(Me.ComboBoxFrequency3_1)
        Me.Panel26.Controls.Add(Me.TextBox107)
        Me.Panel26.Controls.Add(Me.ComboBoxInterval3_0)
        Me.Panel26.Controls.Add(Me.TextBox108)
        Me.Panel26.Controls.Add(Me.ComboBoxTime3_0)
        Me.Panel26.Controls.Add(Me.TextBox109)
        Me.Panel26.Controls.Add(Me.ComboBoxFrequency3_0)
        Me.Panel26.Controls.Add(Me.TextBox110)
        Me.Panel26.Location = New System.Drawing.Point(9, 365)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(312, 152)
        Me.Panel26.TabIndex = 321
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.Azure
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(5, 6)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(220, 17)
        Me.TextBox103.TabIndex = 338
        Me.TextBox103.Text = "Tone3"
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.Azure
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox104.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(5, 100)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(50, 13)
        Me.TextBox104.TabIndex = 337
        Me.TextBox104.Text = "Tone2"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.Azure
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox105.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(5, 122)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(50, 13)
        Me.TextBox105.TabIndex = 334
        Me.TextBox105.Text = "Tone3"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.Azure
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(5, 54)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(50, 13)
        Me.TextBox106.TabIndex = 329
        Me.TextBox106.Text = "Tone0"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.Azure
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(5, 78)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(50, 13)
        Me.TextBox107.TabIndex = 326
        Me.TextBox107.Text = "Tone1"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.Azure
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(218, 31)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(90, 13)
        Me.TextBox108.TabIndex = 324
        Me.TextBox108.Text = "Interval(ms)"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.Azure
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(132, 31)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(80, 13)
        Me.TextBox109.TabIndex = 322
        Me.TextBox109.Text = "Time(ms)"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.Azure
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(28, 31)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(110, 13)
        Me.TextBox110.TabIndex = 320
        Me.TextBox110.Text = "Frequency(Hz)"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Azure
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.TextBox94)
        Me.Panel25.Controls.Add(Me.TextBox95)
        Me.Panel25.Controls.Add(Me.ComboBoxInterval2_3)
        Me.Panel25.Controls.Add(Me.ComboBoxTime2_3)
        Me.Panel25.Controls.Add(Me.ComboBoxFrequency2_3)
        Me.Panel25.Controls.Add(Me.TextBox96)
        Me.Panel25.Controls.Add(Me.ComboBoxInterval2_2)
        Me.Panel25.Controls.Add(Me.ComboBoxTime2_2)
        Me.Panel25.Controls.Add(Me.ComboBoxFrequency2_2)
        Me.Panel25.Controls.Add(Me.TextBox97)
        Me.Panel25.Controls.Add(Me.ComboBoxInterval2_1)
        Me.Panel25.Controls.Add(Me.ComboBoxTime2_1)
        Me.Panel25.Controls.Add(Me.ComboBoxFrequency2_1)
        Me.Panel25.Controls.Add(Me.TextBox98)
        Me.Panel25.Controls.Add(Me.ComboBoxInterval2_0)
        Me.Panel25.Controls.Add(Me.TextBox99)
        Me.Panel25.Controls.Add(Me.ComboBoxTime2_0)
        Me.Panel25.Controls.Add(Me.TextBox101)
        Me.Panel25.Controls.Add(Me.ComboBoxFrequency2_0)
        Me.Panel25.Controls.Add(Me.TextBox102)
        Me.Panel25.Location = New System.Drawing.Point(9, 198)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(312, 152)
        Me.Panel25.TabIndex = 320
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.Azure
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(5, 6)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(220, 17)
        Me.TextBox94.TabIndex = 338
        Me.TextBox94.Text = "Tone2"
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.Azure
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(5, 100)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(50, 13)
        Me.TextBox95.TabIndex = 337
        Me.TextBox95.Text = "Tone2"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.Azure
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(5, 122)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(50, 13)
        Me.TextBox96.TabIndex = 334
        Me.TextBox96.Text = "Tone3"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.Azure
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox97.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(5, 54)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(50, 13)
        Me.TextBox97.TabIndex = 329
        Me.TextBox97.Text = "Tone0"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.Azure
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox98.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(5, 78)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(50, 13)
        Me.TextBox98.TabIndex = 326
        Me.TextBox98.Text = "Tone1"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.Azure
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox99.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(218, 31)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(90, 13)
        Me.TextBox99.TabIndex = 324
        Me.TextBox99.Text = "Interval(ms)"
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.Azure
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(132, 31)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(80, 13)
        Me.TextBox101.TabIndex = 322
        Me.TextBox101.Text = "Time(ms)"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.Azure
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(28, 31)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(110, 13)
        Me.TextBox102.TabIndex = 320
        Me.TextBox102.Text = "Frequency(Hz)"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Azure
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.TextBox84)
        Me.Panel24.Controls.Add(Me.TextBox86)
        Me.Panel24.Controls.Add(Me.TextBox92)
        Me.Panel24.Controls.Add(Me.ComboBoxInterval1_3)
        Me.Panel24.Controls.Add(Me.ComboBoxTime1_3)
        Me.Panel24.Controls.Add(Me.ComboBoxFrequency1_3)
        Me.Panel24.Controls.Add(Me.TextBox100)
        Me.Panel24.Controls.Add(Me.ComboBoxInterval1_2)
        Me.Panel24.Controls.Add(Me.ComboBoxTime1_2)
        Me.Panel24.Controls.Add(Me.ComboBoxFrequency1_2)
        Me.Panel24.Controls.Add(Me.TextBox90)
        Me.Panel24.Controls.Add(Me.ComboBoxInterval1_1)
        Me.Panel24.Controls.Add(Me.ComboBoxTime1_1)
        Me.Panel24.Controls.Add(Me.ComboBoxFrequency1_1)
        Me.Panel24.Controls.Add(Me.TextBox93)
        Me.Panel24.Controls.Add(Me.ComboBoxInterval1_0)
        Me.Panel24.Controls.Add(Me.TextBox89)
        Me.Panel24.Controls.Add(Me.ComboBoxTime1_0)
        Me.Panel24.Controls.Add(Me.TextBox87)
        Me.Panel24.Controls.Add(Me.ComboBoxFrequency1_0)
        Me.Panel24.Location = New System.Drawing.Point(9, 31)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(312, 152)
        Me.Panel24.TabIndex = 319
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.Azure
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(28, 31)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(110, 13)
        Me.TextBox84.TabIndex = 320
        Me.TextBox84.Text = "Frequency(Hz)"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.Azure
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(5, 6)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(2)
    End Sub

End Class
