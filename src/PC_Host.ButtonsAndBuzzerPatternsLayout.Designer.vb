Partial Class PC_Host
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeButtonsAndBuzzerPatternsLayout()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(PC_Host))
        Me.ComboBox_Preset_Serial_Repeat_CH0.Name = "ComboBox_Preset_Serial_Repeat_CH0"
        Me.ComboBox_Preset_Serial_Repeat_CH0.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Preset_Serial_Repeat_CH0.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_Repeat_CH0, "Select Repeat time")
        '
        'Button_Preset_Down3db_CH0
        '
        Me.Button_Preset_Down3db_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Preset_Down3db_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Preset_Down3db_CH0.Location = New System.Drawing.Point(389, 65)
        Me.Button_Preset_Down3db_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Preset_Down3db_CH0.Name = "Button_Preset_Down3db_CH0"
        Me.Button_Preset_Down3db_CH0.Size = New System.Drawing.Size(88, 25)
        Me.Button_Preset_Down3db_CH0.TabIndex = 52
        Me.Button_Preset_Down3db_CH0.Tag = "2"
        Me.Button_Preset_Down3db_CH0.Text = "▼ Down"
        Me.ToolTip1.SetToolTip(Me.Button_Preset_Down3db_CH0, "decrease volume")
        Me.Button_Preset_Down3db_CH0.UseVisualStyleBackColor = False
        '
        'Button_Preset_Up3db_CH0
        '
        Me.Button_Preset_Up3db_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Preset_Up3db_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Preset_Up3db_CH0.Location = New System.Drawing.Point(296, 65)
        Me.Button_Preset_Up3db_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Preset_Up3db_CH0.Name = "Button_Preset_Up3db_CH0"
        Me.Button_Preset_Up3db_CH0.Size = New System.Drawing.Size(88, 25)
        Me.Button_Preset_Up3db_CH0.TabIndex = 51
        Me.Button_Preset_Up3db_CH0.Tag = "2"
        Me.Button_Preset_Up3db_CH0.Text = "▲ Up"
        Me.ToolTip1.SetToolTip(Me.Button_Preset_Up3db_CH0, "increase volume")
        Me.Button_Preset_Up3db_CH0.UseVisualStyleBackColor = False
        '
        'ComboBox_Preset_Serial_Pitch
        '
        Me.ComboBox_Preset_Serial_Pitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_Pitch.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_Pitch.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_Pitch.Location = New System.Drawing.Point(110, 101)
        Me.ComboBox_Preset_Serial_Pitch.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_Pitch.MaxDropDownItems = 16
        Me.ComboBox_Preset_Serial_Pitch.Name = "ComboBox_Preset_Serial_Pitch"
        Me.ComboBox_Preset_Serial_Pitch.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Preset_Serial_Pitch.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_Pitch, "0:100%, Enable Speed:75% to 125%, other setting:Speed:85% to 115%")
        '
        'ComboBox_Preset_Serial_Speed
        '
        Me.ComboBox_Preset_Serial_Speed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_Speed.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_Speed.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_Speed.Location = New System.Drawing.Point(110, 79)
        Me.ComboBox_Preset_Serial_Speed.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_Speed.MaxDropDownItems = 16
        Me.ComboBox_Preset_Serial_Speed.Name = "ComboBox_Preset_Serial_Speed"
        Me.ComboBox_Preset_Serial_Speed.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Preset_Serial_Speed.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_Speed, "Select Speed")
        '
        'ComboBox_Preset_Serial_Volume_CH0
        '
        Me.ComboBox_Preset_Serial_Volume_CH0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_Volume_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_Volume_CH0.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_Volume_CH0.Location = New System.Drawing.Point(110, 58)
        Me.ComboBox_Preset_Serial_Volume_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_Volume_CH0.MaxDropDownItems = 32
        Me.ComboBox_Preset_Serial_Volume_CH0.Name = "ComboBox_Preset_Serial_Volume_CH0"
        Me.ComboBox_Preset_Serial_Volume_CH0.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Preset_Serial_Volume_CH0.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_Volume_CH0, "Select Volume")
        '
        'ComboBox_Preset_Serial_SeqNo_CH0
        '
        Me.ComboBox_Preset_Serial_SeqNo_CH0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_SeqNo_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_SeqNo_CH0.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_SeqNo_CH0.Location = New System.Drawing.Point(110, 12)
        Me.ComboBox_Preset_Serial_SeqNo_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_SeqNo_CH0.MaxDropDownItems = 30
        Me.ComboBox_Preset_Serial_SeqNo_CH0.Name = "ComboBox_Preset_Serial_SeqNo_CH0"
        Me.ComboBox_Preset_Serial_SeqNo_CH0.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Preset_Serial_SeqNo_CH0.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_SeqNo_CH0, "Select Sequence no. to play")
        '
        'button_Preset_Stop_CH0
        '
        Me.button_Preset_Stop_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Preset_Stop_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Preset_Stop_CH0.Image = CType(resources.GetObject("button_Preset_Stop_CH0.Image"), System.Drawing.Image)
        Me.button_Preset_Stop_CH0.Location = New System.Drawing.Point(341, 11)
        Me.button_Preset_Stop_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Preset_Stop_CH0.Name = "button_Preset_Stop_CH0"
        Me.button_Preset_Stop_CH0.Size = New System.Drawing.Size(42, 42)
        Me.button_Preset_Stop_CH0.TabIndex = 59
        Me.button_Preset_Stop_CH0.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.button_Preset_Stop_CH0, "Stop CH0")
        Me.button_Preset_Stop_CH0.UseVisualStyleBackColor = False
        '
        'button_Preset_Play_CH0
        '
        Me.button_Preset_Play_CH0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Preset_Play_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Preset_Play_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Preset_Play_CH0.Image = CType(resources.GetObject("button_Preset_Play_CH0.Image"), System.Drawing.Image)
        Me.button_Preset_Play_CH0.Location = New System.Drawing.Point(296, 11)
        Me.button_Preset_Play_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Preset_Play_CH0.Name = "button_Preset_Play_CH0"
        Me.button_Preset_Play_CH0.Size = New System.Drawing.Size(42, 42)
        Me.button_Preset_Play_CH0.TabIndex = 60
        Me.button_Preset_Play_CH0.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.button_Preset_Play_CH0, "Play CH0")
        Me.button_Preset_Play_CH0.UseVisualStyleBackColor = False
        '
        'button_Preset_Mute_CH0
        '
        Me.button_Preset_Mute_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Preset_Mute_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Preset_Mute_CH0.Image = CType(resources.GetObject("button_Preset_Mute_CH0.Image"), System.Drawing.Image)
        Me.button_Preset_Mute_CH0.Location = New System.Drawing.Point(434, 11)
        Me.button_Preset_Mute_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Preset_Mute_CH0.Name = "button_Preset_Mute_CH0"
        Me.button_Preset_Mute_CH0.Size = New System.Drawing.Size(42, 42)
        Me.button_Preset_Mute_CH0.TabIndex = 61
        Me.button_Preset_Mute_CH0.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.button_Preset_Mute_CH0, "Mute/UnMute CH0")
        Me.button_Preset_Mute_CH0.UseVisualStyleBackColor = False
        '
        'button_Preset_Mute_CH1
        '
        Me.button_Preset_Mute_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Preset_Mute_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Preset_Mute_CH1.Image = CType(resources.GetObject("button_Preset_Mute_CH1.Image"), System.Drawing.Image)
        Me.button_Preset_Mute_CH1.Location = New System.Drawing.Point(434, 11)
        Me.button_Preset_Mute_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Preset_Mute_CH1.Name = "button_Preset_Mute_CH1"
        Me.button_Preset_Mute_CH1.Size = New System.Drawing.Size(42, 42)
        Me.button_Preset_Mute_CH1.TabIndex = 64
        Me.button_Preset_Mute_CH1.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.button_Preset_Mute_CH1, "Mute/UnMute CH1")
        Me.button_Preset_Mute_CH1.UseVisualStyleBackColor = False
        '
        'button_Preset_Play_CH1
        '
        Me.button_Preset_Play_CH1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Preset_Play_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Preset_Play_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Preset_Play_CH1.Image = CType(resources.GetObject("button_Preset_Play_CH1.Image"), System.Drawing.Image)
        Me.button_Preset_Play_CH1.Location = New System.Drawing.Point(296, 11)
        Me.button_Preset_Play_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Preset_Play_CH1.Name = "button_Preset_Play_CH1"
        Me.button_Preset_Play_CH1.Size = New System.Drawing.Size(42, 42)
        Me.button_Preset_Play_CH1.TabIndex = 63
        Me.button_Preset_Play_CH1.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.button_Preset_Play_CH1, "Play CH1")
        Me.button_Preset_Play_CH1.UseVisualStyleBackColor = False
        '
        'button_Preset_Stop_CH1
        '
        Me.button_Preset_Stop_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Preset_Stop_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Preset_Stop_CH1.Image = CType(resources.GetObject("button_Preset_Stop_CH1.Image"), System.Drawing.Image)
        Me.button_Preset_Stop_CH1.Location = New System.Drawing.Point(341, 11)
        Me.button_Preset_Stop_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Preset_Stop_CH1.Name = "button_Preset_Stop_CH1"
        Me.button_Preset_Stop_CH1.Size = New System.Drawing.Size(42, 42)
        Me.button_Preset_Stop_CH1.TabIndex = 62
        Me.button_Preset_Stop_CH1.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.button_Preset_Stop_CH1, "Stop CH1")
        Me.button_Preset_Stop_CH1.UseVisualStyleBackColor = False
        '
        'button_Mute_CH0
        '
        Me.button_Mute_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Mute_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Mute_CH0.Image = CType(resources.GetObject("button_Mute_CH0.Image"), System.Drawing.Image)
        Me.button_Mute_CH0.Location = New System.Drawing.Point(434, 11)
        Me.button_Mute_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Mute_CH0.Name = "button_Mute_CH0"
        Me.button_Mute_CH0.Size = New System.Drawing.Size(42, 42)
        Me.button_Mute_CH0.TabIndex = 64
        Me.button_Mute_CH0.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.button_Mute_CH0, "Mute/UnMute CH0")
        Me.button_Mute_CH0.UseVisualStyleBackColor = False
        '
        'button_Play_CH0
        '
        Me.button_Play_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Play_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Play_CH0.Image = CType(resources.GetObject("button_Play_CH0.Image"), System.Drawing.Image)
        Me.button_Play_CH0.Location = New System.Drawing.Point(296, 11)
        Me.button_Play_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Play_CH0.Name = "button_Play_CH0"
        Me.button_Play_CH0.Size = New System.Drawing.Size(42, 42)
        Me.button_Play_CH0.TabIndex = 63
        Me.button_Play_CH0.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.button_Play_CH0, "Play CH0")
        Me.button_Play_CH0.UseVisualStyleBackColor = False
        '
        'button_Stop_CH0
        '
        Me.button_Stop_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Stop_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Stop_CH0.Image = CType(resources.GetObject("button_Stop_CH0.Image"), System.Drawing.Image)
        Me.button_Stop_CH0.Location = New System.Drawing.Point(341, 11)
        Me.button_Stop_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Stop_CH0.Name = "button_Stop_CH0"
        Me.button_Stop_CH0.Size = New System.Drawing.Size(42, 42)
        Me.button_Stop_CH0.TabIndex = 62
        Me.button_Stop_CH0.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.button_Stop_CH0, "Stop CH0")
        Me.button_Stop_CH0.UseVisualStyleBackColor = False
        '
        'button_Mute_CH1
        '
        Me.button_Mute_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Mute_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Mute_CH1.Image = CType(resources.GetObject("button_Mute_CH1.Image"), System.Drawing.Image)
        Me.button_Mute_CH1.Location = New System.Drawing.Point(434, 11)
        Me.button_Mute_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Mute_CH1.Name = "button_Mute_CH1"
        Me.button_Mute_CH1.Size = New System.Drawing.Size(42, 42)
        Me.button_Mute_CH1.TabIndex = 67
        Me.button_Mute_CH1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.button_Mute_CH1, "Mute/UnMute CH0")
        Me.button_Mute_CH1.UseVisualStyleBackColor = False
        '
        'button_Play_CH1
        '
        Me.button_Play_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Play_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Play_CH1.Image = CType(resources.GetObject("button_Play_CH1.Image"), System.Drawing.Image)
        Me.button_Play_CH1.Location = New System.Drawing.Point(296, 11)
        Me.button_Play_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Play_CH1.Name = "button_Play_CH1"
        Me.button_Play_CH1.Size = New System.Drawing.Size(42, 42)
        Me.button_Play_CH1.TabIndex = 66
        Me.button_Play_CH1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.button_Play_CH1, "Play CH0")
        Me.button_Play_CH1.UseVisualStyleBackColor = False
        '
        'button_Stop_CH1
        '
        Me.button_Stop_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Stop_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Stop_CH1.Image = CType(resources.GetObject("button_Stop_CH1.Image"), System.Drawing.Image)
        Me.button_Stop_CH1.Location = New System.Drawing.Point(341, 11)
        Me.button_Stop_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Stop_CH1.Name = "button_Stop_CH1"
        Me.button_Stop_CH1.Size = New System.Drawing.Size(42, 42)
        Me.button_Stop_CH1.TabIndex = 65
        Me.button_Stop_CH1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.button_Stop_CH1, "Stop CH0")
        Me.button_Stop_CH1.UseVisualStyleBackColor = False
        '
        'button_Update_PresetDemo
        '
        Me.button_Update_PresetDemo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Update_PresetDemo.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Update_PresetDemo.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Update_PresetDemo.Image = CType(resources.GetObject("button_Update_PresetDemo.Image"), System.Drawing.Image)
        Me.button_Update_PresetDemo.Location = New System.Drawing.Point(86, 32)
        Me.button_Update_PresetDemo.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Update_PresetDemo.Name = "button_Update_PresetDemo"
        Me.button_Update_PresetDemo.Size = New System.Drawing.Size(68, 68)
        Me.button_Update_PresetDemo.TabIndex = 267
        Me.ToolTip1.SetToolTip(Me.button_Update_PresetDemo, "Write Preset SoundROM1 to S1V3F35x Embedded Flash/External SPI-Flash on Evaluatio" &
        "n Board")
        Me.button_Update_PresetDemo.UseVisualStyleBackColor = False
        '
        'button_Serial_ExeWrite0
        '
        Me.button_Serial_ExeWrite0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_ExeWrite0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_ExeWrite0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_ExeWrite0.Image = CType(resources.GetObject("button_Serial_ExeWrite0.Image"), System.Drawing.Image)
        Me.button_Serial_ExeWrite0.Location = New System.Drawing.Point(951, 2)
        Me.button_Serial_ExeWrite0.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_ExeWrite0.Name = "button_Serial_ExeWrite0"
        Me.button_Serial_ExeWrite0.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_ExeWrite0.TabIndex = 268
        Me.button_Serial_ExeWrite0.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.button_Serial_ExeWrite0, "Write SoundROM to S1V3F35x Embedded Flash/External SPI-Flash on Evaluation Board")
        Me.button_Serial_ExeWrite0.UseVisualStyleBackColor = False
        '
        'button_Set_SpeakerStandalone
        '
        Me.button_Set_SpeakerStandalone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Set_SpeakerStandalone.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Set_SpeakerStandalone.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Set_SpeakerStandalone.Image = CType(resources.GetObject("button_Set_SpeakerStandalone.Image"), System.Drawing.Image)
        Me.button_Set_SpeakerStandalone.Location = New System.Drawing.Point(86, 32)
        Me.button_Set_SpeakerStandalone.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Set_SpeakerStandalone.Name = "button_Set_SpeakerStandalone"
        Me.button_Set_SpeakerStandalone.Size = New System.Drawing.Size(68, 68)
        Me.button_Set_SpeakerStandalone.TabIndex = 272
        Me.ToolTip1.SetToolTip(Me.button_Set_SpeakerStandalone, "Write Preset Standalone Parameter to S1V3F35x Embedded Flash/External SPI-Flash o" &
        "n Evaluation Board")
        Me.button_Set_SpeakerStandalone.UseVisualStyleBackColor = False
        '
        'button_Serial_Search_add0
        '
        Me.button_Serial_Search_add0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_Search_add0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_Search_add0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_Search_add0.Image = CType(resources.GetObject("button_Serial_Search_add0.Image"), System.Drawing.Image)
        Me.button_Serial_Search_add0.Location = New System.Drawing.Point(815, 2)
        Me.button_Serial_Search_add0.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_Search_add0.Name = "button_Serial_Search_add0"
        Me.button_Serial_Search_add0.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_Search_add0.TabIndex = 269
        Me.button_Serial_Search_add0.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.button_Serial_Search_add0, "Select SoundROM created by ESPER2")
        Me.button_Serial_Search_add0.UseVisualStyleBackColor = False
        '
        'button_Serial_Save_add0
        '
        Me.button_Serial_Save_add0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_Save_add0.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_Save_add0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_Save_add0.Image = CType(resources.GetObject("button_Serial_Save_add0.Image"), System.Drawing.Image)
        Me.button_Serial_Save_add0.Location = New System.Drawing.Point(882, 2)
        Me.button_Serial_Save_add0.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_Save_add0.Name = "button_Serial_Save_add0"
        Me.button_Serial_Save_add0.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_Save_add0.TabIndex = 270
        Me.button_Serial_Save_add0.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.button_Serial_Save_add0, "Save SoundROM on this tool(copied to this tool folder)")
        Me.button_Serial_Save_add0.UseVisualStyleBackColor = False
        '
        'button_Serial_Save_add1
        '
        Me.button_Serial_Save_add1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_Save_add1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_Save_add1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_Save_add1.Image = CType(resources.GetObject("button_Serial_Save_add1.Image"), System.Drawing.Image)
        Me.button_Serial_Save_add1.Location = New System.Drawing.Point(882, 2)
        Me.button_Serial_Save_add1.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_Save_add1.Name = "button_Serial_Save_add1"
        Me.button_Serial_Save_add1.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_Save_add1.TabIndex = 273
        Me.button_Serial_Save_add1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.button_Serial_Save_add1, "Save SoundROM on this tool(copied to this tool folder)")
        Me.button_Serial_Save_add1.UseVisualStyleBackColor = False
        '
        'button_Serial_Search_add1
        '
        Me.button_Serial_Search_add1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_Search_add1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_Search_add1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_Search_add1.Image = CType(resources.GetObject("button_Serial_Search_add1.Image"), System.Drawing.Image)
        Me.button_Serial_Search_add1.Location = New System.Drawing.Point(815, 2)
        Me.button_Serial_Search_add1.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_Search_add1.Name = "button_Serial_Search_add1"
        Me.button_Serial_Search_add1.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_Search_add1.TabIndex = 272
        Me.button_Serial_Search_add1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.button_Serial_Search_add1, "Select SoundROM created by ESPER2")
        Me.button_Serial_Search_add1.UseVisualStyleBackColor = False
        '
        'button_Serial_ExeWrite1
        '
        Me.button_Serial_ExeWrite1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_ExeWrite1.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_ExeWrite1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_ExeWrite1.Image = CType(resources.GetObject("button_Serial_ExeWrite1.Image"), System.Drawing.Image)
        Me.button_Serial_ExeWrite1.Location = New System.Drawing.Point(951, 2)
        Me.button_Serial_ExeWrite1.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_ExeWrite1.Name = "button_Serial_ExeWrite1"
        Me.button_Serial_ExeWrite1.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_ExeWrite1.TabIndex = 271
        Me.button_Serial_ExeWrite1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.button_Serial_ExeWrite1, "Write SoundROM to S1V3F35x Embedded Flash/External SPI-Flash on Evaluation Board")
        Me.button_Serial_ExeWrite1.UseVisualStyleBackColor = False
        '
        'button_Serial_Save_add2
        '
        Me.button_Serial_Save_add2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_Save_add2.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_Save_add2.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_Save_add2.Image = CType(resources.GetObject("button_Serial_Save_add2.Image"), System.Drawing.Image)
        Me.button_Serial_Save_add2.Location = New System.Drawing.Point(882, 2)
        Me.button_Serial_Save_add2.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_Save_add2.Name = "button_Serial_Save_add2"
        Me.button_Serial_Save_add2.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_Save_add2.TabIndex = 273
        Me.button_Serial_Save_add2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.button_Serial_Save_add2, "Save SoundROM on this tool(copied to this tool folder)")
        Me.button_Serial_Save_add2.UseVisualStyleBackColor = False
        '
        'button_Serial_Search_add2
        '
        Me.button_Serial_Search_add2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_Search_add2.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_Search_add2.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_Search_add2.Image = CType(resources.GetObject("button_Serial_Search_add2.Image"), System.Drawing.Image)
        Me.button_Serial_Search_add2.Location = New System.Drawing.Point(815, 2)
        Me.button_Serial_Search_add2.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_Search_add2.Name = "button_Serial_Search_add2"
        Me.button_Serial_Search_add2.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_Search_add2.TabIndex = 272
        Me.button_Serial_Search_add2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.button_Serial_Search_add2, "Select SoundROM created by ESPER2")
        Me.button_Serial_Search_add2.UseVisualStyleBackColor = False
        '
        'button_Serial_ExeWrite2
        '
        Me.button_Serial_ExeWrite2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_ExeWrite2.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_ExeWrite2.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_ExeWrite2.Image = CType(resources.GetObject("button_Serial_ExeWrite2.Image"), System.Drawing.Image)
        Me.button_Serial_ExeWrite2.Location = New System.Drawing.Point(951, 2)
        Me.button_Serial_ExeWrite2.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_ExeWrite2.Name = "button_Serial_ExeWrite2"
        Me.button_Serial_ExeWrite2.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_ExeWrite2.TabIndex = 271
        Me.button_Serial_ExeWrite2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.button_Serial_ExeWrite2, "Write SoundROM to S1V3F35x Embedded Flash/External SPI-Flash on Evaluation Board")
        Me.button_Serial_ExeWrite2.UseVisualStyleBackColor = False
        '
        'button_Serial_Save_add3
        '
        Me.button_Serial_Save_add3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_Save_add3.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_Save_add3.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_Save_add3.Image = CType(resources.GetObject("button_Serial_Save_add3.Image"), System.Drawing.Image)
        Me.button_Serial_Save_add3.Location = New System.Drawing.Point(882, 2)
        Me.button_Serial_Save_add3.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_Save_add3.Name = "button_Serial_Save_add3"
        Me.button_Serial_Save_add3.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_Save_add3.TabIndex = 273
        Me.button_Serial_Save_add3.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.button_Serial_Save_add3, "Save SoundROM on this tool(copied to this tool folder)")
        Me.button_Serial_Save_add3.UseVisualStyleBackColor = False
        '
        'button_Serial_Search_add3
        '
        Me.button_Serial_Search_add3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_Search_add3.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_Search_add3.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_Search_add3.Image = CType(resources.GetObject("button_Serial_Search_add3.Image"), System.Drawing.Image)
        Me.button_Serial_Search_add3.Location = New System.Drawing.Point(815, 2)
        Me.button_Serial_Search_add3.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_Search_add3.Name = "button_Serial_Search_add3"
        Me.button_Serial_Search_add3.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_Search_add3.TabIndex = 272
        Me.button_Serial_Search_add3.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.button_Serial_Search_add3, "Select SoundROM created by ESPER2")
        Me.button_Serial_Search_add3.UseVisualStyleBackColor = False
        '
        'button_Serial_ExeWrite3
        '
        Me.button_Serial_ExeWrite3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_Serial_ExeWrite3.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Serial_ExeWrite3.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Serial_ExeWrite3.Image = CType(resources.GetObject("button_Serial_ExeWrite3.Image"), System.Drawing.Image)
        Me.button_Serial_ExeWrite3.Location = New System.Drawing.Point(951, 2)
        Me.button_Serial_ExeWrite3.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Serial_ExeWrite3.Name = "button_Serial_ExeWrite3"
        Me.button_Serial_ExeWrite3.Size = New System.Drawing.Size(68, 68)
        Me.button_Serial_ExeWrite3.TabIndex = 271
        Me.button_Serial_ExeWrite3.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.button_Serial_ExeWrite3, "Write SoundROM to S1V3F35x Embedded Flash/External SPI-Flash on Evaluation Board")
        Me.button_Serial_ExeWrite3.UseVisualStyleBackColor = False
        '
        'button_Standalone_Save
        '
        Me.button_Standalone_Save.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Standalone_Save.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Standalone_Save.Image = CType(resources.GetObject("button_Standalone_Save.Image"), System.Drawing.Image)
        Me.button_Standalone_Save.Location = New System.Drawing.Point(90, 30)
        Me.button_Standalone_Save.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Standalone_Save.Name = "button_Standalone_Save"
        Me.button_Standalone_Save.Size = New System.Drawing.Size(68, 68)
        Me.button_Standalone_Save.TabIndex = 273
        Me.ToolTip1.SetToolTip(Me.button_Standalone_Save, "Save SoundROM on this tool(copied to this tool folder)")
        Me.button_Standalone_Save.UseVisualStyleBackColor = False
        '
        'button_Standalone_Search
        '
        Me.button_Standalone_Search.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Standalone_Search.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Standalone_Search.Image = CType(resources.GetObject("button_Standalone_Search.Image"), System.Drawing.Image)
        Me.button_Standalone_Search.Location = New System.Drawing.Point(918, 32)
        Me.button_Standalone_Search.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Standalone_Search.Name = "button_Standalone_Search"
        Me.button_Standalone_Search.Size = New System.Drawing.Size(68, 68)
        Me.button_Standalone_Search.TabIndex = 272
        Me.ToolTip1.SetToolTip(Me.button_Standalone_Search, "Select SoundROM created by ESPER2")
        Me.button_Standalone_Search.UseVisualStyleBackColor = False
        '
        'button_CreateParameter
        '
        Me.button_CreateParameter.BackColor = System.Drawing.Color.AliceBlue
        Me.button_CreateParameter.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_CreateParameter.Image = CType(resources.GetObject("button_CreateParameter.Image"), System.Drawing.Image)
        Me.button_CreateParameter.Location = New System.Drawing.Point(90, 30)
        Me.button_CreateParameter.Margin = New System.Windows.Forms.Padding(0)
        Me.button_CreateParameter.Name = "button_CreateParameter"
        Me.button_CreateParameter.Size = New System.Drawing.Size(68, 68)
        Me.button_CreateParameter.TabIndex = 283
        Me.ToolTip1.SetToolTip(Me.button_CreateParameter, "Create Standalone Parameter")
        Me.button_CreateParameter.UseVisualStyleBackColor = False
        '
        'button_Standalone_ExeWrite
        '
        Me.button_Standalone_ExeWrite.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Standalone_ExeWrite.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Standalone_ExeWrite.Image = CType(resources.GetObject("button_Standalone_ExeWrite.Image"), System.Drawing.Image)
        Me.button_Standalone_ExeWrite.Location = New System.Drawing.Point(90, 30)
        Me.button_Standalone_ExeWrite.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Standalone_ExeWrite.Name = "button_Standalone_ExeWrite"
        Me.button_Standalone_ExeWrite.Size = New System.Drawing.Size(68, 68)
        Me.button_Standalone_ExeWrite.TabIndex = 289
        Me.ToolTip1.SetToolTip(Me.button_Standalone_ExeWrite, "Write SoundROM to S1V3F35x Embedded Flash/External SPI-Flash")
        Me.button_Standalone_ExeWrite.UseVisualStyleBackColor = False
        '
        'ComboBoxInterval1_3
        '
        Me.ComboBoxInterval1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval1_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval1_3.FormattingEnabled = True
        Me.ComboBoxInterval1_3.Location = New System.Drawing.Point(222, 119)
        Me.ComboBoxInterval1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval1_3.MaxDropDownItems = 32
        Me.ComboBoxInterval1_3.Name = "ComboBoxInterval1_3"
        Me.ComboBoxInterval1_3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval1_3.TabIndex = 336
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval1_3, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime1_3
        '
        Me.ComboBoxTime1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime1_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime1_3.FormattingEnabled = True
        Me.ComboBoxTime1_3.Location = New System.Drawing.Point(132, 119)
        Me.ComboBoxTime1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime1_3.MaxDropDownItems = 32
        Me.ComboBoxTime1_3.Name = "ComboBoxTime1_3"
        Me.ComboBoxTime1_3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime1_3.TabIndex = 335
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime1_3, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency1_3
        '
        Me.ComboBoxFrequency1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency1_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency1_3.FormattingEnabled = True
        Me.ComboBoxFrequency1_3.Location = New System.Drawing.Point(60, 119)
        Me.ComboBoxFrequency1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency1_3.MaxDropDownItems = 32
        Me.ComboBoxFrequency1_3.MaxLength = 5
        Me.ComboBoxFrequency1_3.Name = "ComboBoxFrequency1_3"
        Me.ComboBoxFrequency1_3.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency1_3.TabIndex = 333
        Me.ComboBoxFrequency1_3.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency1_3, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval1_2
        '
        Me.ComboBoxInterval1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval1_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval1_2.FormattingEnabled = True
        Me.ComboBoxInterval1_2.Location = New System.Drawing.Point(222, 96)
        Me.ComboBoxInterval1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval1_2.MaxDropDownItems = 32
        Me.ComboBoxInterval1_2.Name = "ComboBoxInterval1_2"
        Me.ComboBoxInterval1_2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval1_2.TabIndex = 332
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval1_2, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime1_2
        '
        Me.ComboBoxTime1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime1_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime1_2.FormattingEnabled = True
        Me.ComboBoxTime1_2.Location = New System.Drawing.Point(132, 96)
        Me.ComboBoxTime1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime1_2.MaxDropDownItems = 32
        Me.ComboBoxTime1_2.Name = "ComboBoxTime1_2"
        Me.ComboBoxTime1_2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime1_2.TabIndex = 331
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime1_2, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency1_2
        '
        Me.ComboBoxFrequency1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency1_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency1_2.FormattingEnabled = True
        Me.ComboBoxFrequency1_2.Location = New System.Drawing.Point(60, 96)
        Me.ComboBoxFrequency1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency1_2.MaxDropDownItems = 32
        Me.ComboBoxFrequency1_2.MaxLength = 5
        Me.ComboBoxFrequency1_2.Name = "ComboBoxFrequency1_2"
        Me.ComboBoxFrequency1_2.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency1_2.TabIndex = 330
        Me.ComboBoxFrequency1_2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency1_2, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval1_1
        '
        Me.ComboBoxInterval1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval1_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval1_1.FormattingEnabled = True
        Me.ComboBoxInterval1_1.Location = New System.Drawing.Point(222, 72)
        Me.ComboBoxInterval1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval1_1.MaxDropDownItems = 32
        Me.ComboBoxInterval1_1.Name = "ComboBoxInterval1_1"
        Me.ComboBoxInterval1_1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval1_1.TabIndex = 328
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval1_1, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime1_1
        '
        Me.ComboBoxTime1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime1_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime1_1.FormattingEnabled = True
        Me.ComboBoxTime1_1.Location = New System.Drawing.Point(132, 72)
        Me.ComboBoxTime1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime1_1.MaxDropDownItems = 32
        Me.ComboBoxTime1_1.Name = "ComboBoxTime1_1"
        Me.ComboBoxTime1_1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime1_1.TabIndex = 327
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime1_1, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency1_1
        '
        Me.ComboBoxFrequency1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency1_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency1_1.FormattingEnabled = True
        Me.ComboBoxFrequency1_1.Location = New System.Drawing.Point(60, 72)
        Me.ComboBoxFrequency1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency1_1.MaxDropDownItems = 32
        Me.ComboBoxFrequency1_1.MaxLength = 5
        Me.ComboBoxFrequency1_1.Name = "ComboBoxFrequency1_1"
        Me.ComboBoxFrequency1_1.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency1_1.TabIndex = 325
        Me.ComboBoxFrequency1_1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency1_1, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval1_0
        '
        Me.ComboBoxInterval1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval1_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval1_0.FormattingEnabled = True
        Me.ComboBoxInterval1_0.Location = New System.Drawing.Point(222, 50)
        Me.ComboBoxInterval1_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval1_0.MaxDropDownItems = 32
        Me.ComboBoxInterval1_0.Name = "ComboBoxInterval1_0"
        Me.ComboBoxInterval1_0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval1_0.TabIndex = 323
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval1_0, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime1_0
        '
        Me.ComboBoxTime1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime1_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxTime1_0.FormattingEnabled = True
        Me.ComboBoxTime1_0.Location = New System.Drawing.Point(132, 50)
        Me.ComboBoxTime1_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime1_0.MaxDropDownItems = 32
        Me.ComboBoxTime1_0.Name = "ComboBoxTime1_0"
        Me.ComboBoxTime1_0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime1_0.TabIndex = 321
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime1_0, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency1_0
        '
        Me.ComboBoxFrequency1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency1_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency1_0.FormattingEnabled = True
        Me.ComboBoxFrequency1_0.Location = New System.Drawing.Point(60, 50)
        Me.ComboBoxFrequency1_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency1_0.MaxDropDownItems = 32
        Me.ComboBoxFrequency1_0.MaxLength = 5
        Me.ComboBoxFrequency1_0.Name = "ComboBoxFrequency1_0"
        Me.ComboBoxFrequency1_0.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency1_0.TabIndex = 319
        Me.ComboBoxFrequency1_0.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency1_0, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval2_3
        '
        Me.ComboBoxInterval2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval2_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval2_3.FormattingEnabled = True
        Me.ComboBoxInterval2_3.Location = New System.Drawing.Point(222, 119)
        Me.ComboBoxInterval2_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval2_3.MaxDropDownItems = 32
        Me.ComboBoxInterval2_3.Name = "ComboBoxInterval2_3"
        Me.ComboBoxInterval2_3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval2_3.TabIndex = 336
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval2_3, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime2_3
        '
        Me.ComboBoxTime2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime2_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime2_3.FormattingEnabled = True
        Me.ComboBoxTime2_3.Location = New System.Drawing.Point(132, 119)
        Me.ComboBoxTime2_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime2_3.MaxDropDownItems = 32
        Me.ComboBoxTime2_3.Name = "ComboBoxTime2_3"
        Me.ComboBoxTime2_3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime2_3.TabIndex = 335
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime2_3, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency2_3
        '
        Me.ComboBoxFrequency2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency2_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency2_3.FormattingEnabled = True
        Me.ComboBoxFrequency2_3.Location = New System.Drawing.Point(60, 119)
        Me.ComboBoxFrequency2_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency2_3.MaxDropDownItems = 32
        Me.ComboBoxFrequency2_3.MaxLength = 5
        Me.ComboBoxFrequency2_3.Name = "ComboBoxFrequency2_3"
        Me.ComboBoxFrequency2_3.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency2_3.TabIndex = 333
        Me.ComboBoxFrequency2_3.Tag = "7"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency2_3, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval2_2
        '
        Me.ComboBoxInterval2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval2_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval2_2.FormattingEnabled = True
        Me.ComboBoxInterval2_2.Location = New System.Drawing.Point(222, 96)
        Me.ComboBoxInterval2_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval2_2.MaxDropDownItems = 32
        Me.ComboBoxInterval2_2.Name = "ComboBoxInterval2_2"
        Me.ComboBoxInterval2_2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval2_2.TabIndex = 332
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval2_2, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime2_2
        '
        Me.ComboBoxTime2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime2_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime2_2.FormattingEnabled = True
        Me.ComboBoxTime2_2.Location = New System.Drawing.Point(132, 96)
        Me.ComboBoxTime2_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime2_2.MaxDropDownItems = 32
        Me.ComboBoxTime2_2.Name = "ComboBoxTime2_2"
        Me.ComboBoxTime2_2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime2_2.TabIndex = 331
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime2_2, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency2_2
        '
        Me.ComboBoxFrequency2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency2_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency2_2.FormattingEnabled = True
        Me.ComboBoxFrequency2_2.Location = New System.Drawing.Point(60, 96)
        Me.ComboBoxFrequency2_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency2_2.MaxDropDownItems = 32
        Me.ComboBoxFrequency2_2.MaxLength = 5
        Me.ComboBoxFrequency2_2.Name = "ComboBoxFrequency2_2"
        Me.ComboBoxFrequency2_2.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency2_2.TabIndex = 330
        Me.ComboBoxFrequency2_2.Tag = "6"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency2_2, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval2_1
        '
        Me.ComboBoxInterval2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval2_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval2_1.FormattingEnabled = True
        Me.ComboBoxInterval2_1.Location = New System.Drawing.Point(222, 72)
        Me.ComboBoxInterval2_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval2_1.MaxDropDownItems = 32
        Me.ComboBoxInterval2_1.Name = "ComboBoxInterval2_1"
        Me.ComboBoxInterval2_1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval2_1.TabIndex = 328
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval2_1, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime2_1
        '
        Me.ComboBoxTime2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime2_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime2_1.FormattingEnabled = True
        Me.ComboBoxTime2_1.Location = New System.Drawing.Point(132, 72)
        Me.ComboBoxTime2_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime2_1.MaxDropDownItems = 32
        Me.ComboBoxTime2_1.Name = "ComboBoxTime2_1"
        Me.ComboBoxTime2_1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime2_1.TabIndex = 327
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime2_1, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency2_1
        '
        Me.ComboBoxFrequency2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency2_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency2_1.FormattingEnabled = True
        Me.ComboBoxFrequency2_1.Location = New System.Drawing.Point(60, 72)
        Me.ComboBoxFrequency2_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency2_1.MaxDropDownItems = 32
        Me.ComboBoxFrequency2_1.MaxLength = 5
        Me.ComboBoxFrequency2_1.Name = "ComboBoxFrequency2_1"
        Me.ComboBoxFrequency2_1.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency2_1.TabIndex = 325
        Me.ComboBoxFrequency2_1.Tag = "5"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency2_1, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval2_0
        '
        Me.ComboBoxInterval2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval2_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval2_0.FormattingEnabled = True
        Me.ComboBoxInterval2_0.Location = New System.Drawing.Point(222, 50)
        Me.ComboBoxInterval2_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval2_0.MaxDropDownItems = 32
        Me.ComboBoxInterval2_0.Name = "ComboBoxInterval2_0"
        Me.ComboBoxInterval2_0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval2_0.TabIndex = 323
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval2_0, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime2_0
        '
        Me.ComboBoxTime2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime2_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxTime2_0.FormattingEnabled = True
        Me.ComboBoxTime2_0.Location = New System.Drawing.Point(132, 50)
        Me.ComboBoxTime2_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime2_0.MaxDropDownItems = 32
        Me.ComboBoxTime2_0.Name = "ComboBoxTime2_0"
        Me.ComboBoxTime2_0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime2_0.TabIndex = 321
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime2_0, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency2_0
        '
        Me.ComboBoxFrequency2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency2_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency2_0.FormattingEnabled = True
        Me.ComboBoxFrequency2_0.Location = New System.Drawing.Point(60, 50)
        Me.ComboBoxFrequency2_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency2_0.MaxDropDownItems = 32
        Me.ComboBoxFrequency2_0.MaxLength = 5
        Me.ComboBoxFrequency2_0.Name = "ComboBoxFrequency2_0"
        Me.ComboBoxFrequency2_0.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency2_0.TabIndex = 319
        Me.ComboBoxFrequency2_0.Tag = "4"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency2_0, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval3_3
        '
        Me.ComboBoxInterval3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval3_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval3_3.FormattingEnabled = True
        Me.ComboBoxInterval3_3.Location = New System.Drawing.Point(222, 119)
        Me.ComboBoxInterval3_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval3_3.MaxDropDownItems = 32
        Me.ComboBoxInterval3_3.Name = "ComboBoxInterval3_3"
        Me.ComboBoxInterval3_3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval3_3.TabIndex = 336
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval3_3, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime3_3
        '
        Me.ComboBoxTime3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime3_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime3_3.FormattingEnabled = True
        Me.ComboBoxTime3_3.Location = New System.Drawing.Point(132, 119)
        Me.ComboBoxTime3_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime3_3.MaxDropDownItems = 32
        Me.ComboBoxTime3_3.Name = "ComboBoxTime3_3"
        Me.ComboBoxTime3_3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime3_3.TabIndex = 335
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime3_3, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency3_3
        '
        Me.ComboBoxFrequency3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency3_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency3_3.FormattingEnabled = True
        Me.ComboBoxFrequency3_3.Location = New System.Drawing.Point(60, 119)
        Me.ComboBoxFrequency3_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency3_3.MaxDropDownItems = 32
        Me.ComboBoxFrequency3_3.MaxLength = 5
        Me.ComboBoxFrequency3_3.Name = "ComboBoxFrequency3_3"
        Me.ComboBoxFrequency3_3.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency3_3.TabIndex = 333
        Me.ComboBoxFrequency3_3.Tag = "11"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency3_3, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval3_2
        '
        Me.ComboBoxInterval3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval3_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval3_2.FormattingEnabled = True
        Me.ComboBoxInterval3_2.Location = New System.Drawing.Point(222, 96)
        Me.ComboBoxInterval3_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval3_2.MaxDropDownItems = 32
        Me.ComboBoxInterval3_2.Name = "ComboBoxInterval3_2"
        Me.ComboBoxInterval3_2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval3_2.TabIndex = 332
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval3_2, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime3_2
        '
        Me.ComboBoxTime3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime3_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime3_2.FormattingEnabled = True
        Me.ComboBoxTime3_2.Location = New System.Drawing.Point(132, 96)
        Me.ComboBoxTime3_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime3_2.MaxDropDownItems = 32
        Me.ComboBoxTime3_2.Name = "ComboBoxTime3_2"
        Me.ComboBoxTime3_2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime3_2.TabIndex = 331
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime3_2, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency3_2
        '
        Me.ComboBoxFrequency3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency3_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency3_2.FormattingEnabled = True
        Me.ComboBoxFrequency3_2.Location = New System.Drawing.Point(60, 96)
    End Sub

End Class
