Partial Class PC_Host
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeCH0StepsAndPlayControlsLayout()
        Me.TextBox131.TabIndex = 320
        Me.TextBox131.Text = "0x6"
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox131, "Select Sequence No. ")
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.Black
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox132.ForeColor = System.Drawing.Color.White
        Me.TextBox132.Location = New System.Drawing.Point(165, 251)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(30, 13)
        Me.TextBox132.TabIndex = 319
        Me.TextBox132.Text = "0x5"
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox132, "Select Sequence No. ")
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.Black
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox133.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox133.ForeColor = System.Drawing.Color.White
        Me.TextBox133.Location = New System.Drawing.Point(165, 222)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(30, 13)
        Me.TextBox133.TabIndex = 318
        Me.TextBox133.Text = "0x4"
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox133, "Select Sequence No. ")
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.Black
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox134.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox134.ForeColor = System.Drawing.Color.White
        Me.TextBox134.Location = New System.Drawing.Point(166, 195)
        Me.TextBox134.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(30, 13)
        Me.TextBox134.TabIndex = 317
        Me.TextBox134.Text = "0x3"
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox134, "Select Sequence No. ")
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.Black
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox135.ForeColor = System.Drawing.Color.White
        Me.TextBox135.Location = New System.Drawing.Point(166, 168)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(30, 13)
        Me.TextBox135.TabIndex = 316
        Me.TextBox135.Text = "0x2"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox135, "Select Sequence No. ")
        '
        'ComboBox_Standalone_SeqNo_CH0_14
        '
        Me.ComboBox_Standalone_SeqNo_CH0_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_14.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_14.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_14.Location = New System.Drawing.Point(198, 532)
        Me.ComboBox_Standalone_SeqNo_CH0_14.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_14.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_14.Name = "ComboBox_Standalone_SeqNo_CH0_14"
        Me.ComboBox_Standalone_SeqNo_CH0_14.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_14.TabIndex = 287
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_14, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_14
        '
        Me.ComboBox_Standalone_Repeat_CH0_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_14.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_14.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_14.Location = New System.Drawing.Point(281, 532)
        Me.ComboBox_Standalone_Repeat_CH0_14.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_14.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_14.Name = "ComboBox_Standalone_Repeat_CH0_14"
        Me.ComboBox_Standalone_Repeat_CH0_14.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_14.TabIndex = 289
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_14, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_13
        '
        Me.ComboBox_Standalone_SeqNo_CH0_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_13.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_13.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_13.Location = New System.Drawing.Point(198, 502)
        Me.ComboBox_Standalone_SeqNo_CH0_13.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_13.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_13.Name = "ComboBox_Standalone_SeqNo_CH0_13"
        Me.ComboBox_Standalone_SeqNo_CH0_13.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_13.TabIndex = 283
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_13, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_13
        '
        Me.ComboBox_Standalone_Repeat_CH0_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_13.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_13.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_13.Location = New System.Drawing.Point(281, 502)
        Me.ComboBox_Standalone_Repeat_CH0_13.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_13.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_13.Name = "ComboBox_Standalone_Repeat_CH0_13"
        Me.ComboBox_Standalone_Repeat_CH0_13.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_13.TabIndex = 285
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_13, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_12
        '
        Me.ComboBox_Standalone_SeqNo_CH0_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_12.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_12.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_12.Location = New System.Drawing.Point(198, 475)
        Me.ComboBox_Standalone_SeqNo_CH0_12.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_12.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_12.Name = "ComboBox_Standalone_SeqNo_CH0_12"
        Me.ComboBox_Standalone_SeqNo_CH0_12.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_12.TabIndex = 279
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_12, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_12
        '
        Me.ComboBox_Standalone_Repeat_CH0_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_12.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_12.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_12.Location = New System.Drawing.Point(281, 475)
        Me.ComboBox_Standalone_Repeat_CH0_12.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_12.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_12.Name = "ComboBox_Standalone_Repeat_CH0_12"
        Me.ComboBox_Standalone_Repeat_CH0_12.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_12.TabIndex = 281
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_12, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_11
        '
        Me.ComboBox_Standalone_SeqNo_CH0_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_11.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_11.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_11.Location = New System.Drawing.Point(198, 448)
        Me.ComboBox_Standalone_SeqNo_CH0_11.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_11.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_11.Name = "ComboBox_Standalone_SeqNo_CH0_11"
        Me.ComboBox_Standalone_SeqNo_CH0_11.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_11.TabIndex = 275
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_11, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_11
        '
        Me.ComboBox_Standalone_Repeat_CH0_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_11.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_11.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_11.Location = New System.Drawing.Point(281, 448)
        Me.ComboBox_Standalone_Repeat_CH0_11.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_11.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_11.Name = "ComboBox_Standalone_Repeat_CH0_11"
        Me.ComboBox_Standalone_Repeat_CH0_11.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_11.TabIndex = 277
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_11, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_10
        '
        Me.ComboBox_Standalone_SeqNo_CH0_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_10.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_10.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_10.Location = New System.Drawing.Point(198, 419)
        Me.ComboBox_Standalone_SeqNo_CH0_10.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_10.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_10.Name = "ComboBox_Standalone_SeqNo_CH0_10"
        Me.ComboBox_Standalone_SeqNo_CH0_10.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_10.TabIndex = 271
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_10, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_10
        '
        Me.ComboBox_Standalone_Repeat_CH0_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_10.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_10.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_10.Location = New System.Drawing.Point(281, 419)
        Me.ComboBox_Standalone_Repeat_CH0_10.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_10.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_10.Name = "ComboBox_Standalone_Repeat_CH0_10"
        Me.ComboBox_Standalone_Repeat_CH0_10.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_10.TabIndex = 273
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_10, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_9
        '
        Me.ComboBox_Standalone_SeqNo_CH0_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_9.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_9.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_9.Location = New System.Drawing.Point(198, 391)
        Me.ComboBox_Standalone_SeqNo_CH0_9.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_9.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_9.Name = "ComboBox_Standalone_SeqNo_CH0_9"
        Me.ComboBox_Standalone_SeqNo_CH0_9.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_9.TabIndex = 267
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_9, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_9
        '
        Me.ComboBox_Standalone_Repeat_CH0_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_9.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_9.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_9.Location = New System.Drawing.Point(281, 391)
        Me.ComboBox_Standalone_Repeat_CH0_9.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_9.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_9.Name = "ComboBox_Standalone_Repeat_CH0_9"
        Me.ComboBox_Standalone_Repeat_CH0_9.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_9.TabIndex = 269
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_9, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_8
        '
        Me.ComboBox_Standalone_SeqNo_CH0_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_8.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_8.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_8.Location = New System.Drawing.Point(198, 362)
        Me.ComboBox_Standalone_SeqNo_CH0_8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_8.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_8.Name = "ComboBox_Standalone_SeqNo_CH0_8"
        Me.ComboBox_Standalone_SeqNo_CH0_8.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_8.TabIndex = 263
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_8, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_8
        '
        Me.ComboBox_Standalone_Repeat_CH0_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_8.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_8.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_8.Location = New System.Drawing.Point(281, 362)
        Me.ComboBox_Standalone_Repeat_CH0_8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_8.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_8.Name = "ComboBox_Standalone_Repeat_CH0_8"
        Me.ComboBox_Standalone_Repeat_CH0_8.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_8.TabIndex = 265
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_8, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_7
        '
        Me.ComboBox_Standalone_SeqNo_CH0_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_7.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_7.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_7.Location = New System.Drawing.Point(198, 335)
        Me.ComboBox_Standalone_SeqNo_CH0_7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_7.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_7.Name = "ComboBox_Standalone_SeqNo_CH0_7"
        Me.ComboBox_Standalone_SeqNo_CH0_7.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_7.TabIndex = 259
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_7, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_7
        '
        Me.ComboBox_Standalone_Repeat_CH0_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_7.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_7.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_7.Location = New System.Drawing.Point(281, 335)
        Me.ComboBox_Standalone_Repeat_CH0_7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_7.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_7.Name = "ComboBox_Standalone_Repeat_CH0_7"
        Me.ComboBox_Standalone_Repeat_CH0_7.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_7.TabIndex = 261
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_7, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_6
        '
        Me.ComboBox_Standalone_SeqNo_CH0_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_6.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_6.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_6.Location = New System.Drawing.Point(198, 308)
        Me.ComboBox_Standalone_SeqNo_CH0_6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_6.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_6.Name = "ComboBox_Standalone_SeqNo_CH0_6"
        Me.ComboBox_Standalone_SeqNo_CH0_6.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_6.TabIndex = 255
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_6, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_6
        '
        Me.ComboBox_Standalone_Repeat_CH0_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_6.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_6.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_6.Location = New System.Drawing.Point(281, 308)
        Me.ComboBox_Standalone_Repeat_CH0_6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_6.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_6.Name = "ComboBox_Standalone_Repeat_CH0_6"
        Me.ComboBox_Standalone_Repeat_CH0_6.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_6.TabIndex = 257
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_6, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_5
        '
        Me.ComboBox_Standalone_SeqNo_CH0_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_5.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_5.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_5.Location = New System.Drawing.Point(198, 279)
        Me.ComboBox_Standalone_SeqNo_CH0_5.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_5.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_5.Name = "ComboBox_Standalone_SeqNo_CH0_5"
        Me.ComboBox_Standalone_SeqNo_CH0_5.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_5.TabIndex = 251
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_5, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_5
        '
        Me.ComboBox_Standalone_Repeat_CH0_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_5.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_5.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_5.Location = New System.Drawing.Point(281, 279)
        Me.ComboBox_Standalone_Repeat_CH0_5.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_5.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_5.Name = "ComboBox_Standalone_Repeat_CH0_5"
        Me.ComboBox_Standalone_Repeat_CH0_5.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_5.TabIndex = 253
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_5, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_4
        '
        Me.ComboBox_Standalone_SeqNo_CH0_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_4.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_4.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_4.Location = New System.Drawing.Point(198, 251)
        Me.ComboBox_Standalone_SeqNo_CH0_4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_4.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_4.Name = "ComboBox_Standalone_SeqNo_CH0_4"
        Me.ComboBox_Standalone_SeqNo_CH0_4.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_4.TabIndex = 247
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_4, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_4
        '
        Me.ComboBox_Standalone_Repeat_CH0_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_4.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_4.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_4.Location = New System.Drawing.Point(281, 251)
        Me.ComboBox_Standalone_Repeat_CH0_4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_4.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_4.Name = "ComboBox_Standalone_Repeat_CH0_4"
        Me.ComboBox_Standalone_Repeat_CH0_4.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_4.TabIndex = 249
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_4, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_3
        '
        Me.ComboBox_Standalone_SeqNo_CH0_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_3.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_3.Location = New System.Drawing.Point(198, 222)
        Me.ComboBox_Standalone_SeqNo_CH0_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_3.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_3.Name = "ComboBox_Standalone_SeqNo_CH0_3"
        Me.ComboBox_Standalone_SeqNo_CH0_3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_3.TabIndex = 243
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_3, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_3
        '
        Me.ComboBox_Standalone_Repeat_CH0_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_3.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_3.Location = New System.Drawing.Point(281, 222)
        Me.ComboBox_Standalone_Repeat_CH0_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_3.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_3.Name = "ComboBox_Standalone_Repeat_CH0_3"
        Me.ComboBox_Standalone_Repeat_CH0_3.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_3.TabIndex = 245
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_3, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_2
        '
        Me.ComboBox_Standalone_SeqNo_CH0_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_2.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_2.Location = New System.Drawing.Point(198, 195)
        Me.ComboBox_Standalone_SeqNo_CH0_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_2.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_2.Name = "ComboBox_Standalone_SeqNo_CH0_2"
        Me.ComboBox_Standalone_SeqNo_CH0_2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_2.TabIndex = 239
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_2, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_2
        '
        Me.ComboBox_Standalone_Repeat_CH0_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_2.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_2.Location = New System.Drawing.Point(281, 195)
        Me.ComboBox_Standalone_Repeat_CH0_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_2.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_2.Name = "ComboBox_Standalone_Repeat_CH0_2"
        Me.ComboBox_Standalone_Repeat_CH0_2.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_2.TabIndex = 241
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_2, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_1
        '
        Me.ComboBox_Standalone_SeqNo_CH0_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_1.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_1.Location = New System.Drawing.Point(198, 168)
        Me.ComboBox_Standalone_SeqNo_CH0_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_1.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_1.Name = "ComboBox_Standalone_SeqNo_CH0_1"
        Me.ComboBox_Standalone_SeqNo_CH0_1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_1.TabIndex = 235
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_1, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_1
        '
        Me.ComboBox_Standalone_Repeat_CH0_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_1.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_1.Location = New System.Drawing.Point(281, 168)
        Me.ComboBox_Standalone_Repeat_CH0_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_1.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_1.Name = "ComboBox_Standalone_Repeat_CH0_1"
        Me.ComboBox_Standalone_Repeat_CH0_1.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_1.TabIndex = 237
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_1, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH0_0
        '
        Me.ComboBox_Standalone_SeqNo_CH0_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH0_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH0_0.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH0_0.Location = New System.Drawing.Point(198, 139)
        Me.ComboBox_Standalone_SeqNo_CH0_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH0_0.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH0_0.Name = "ComboBox_Standalone_SeqNo_CH0_0"
        Me.ComboBox_Standalone_SeqNo_CH0_0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH0_0.TabIndex = 137
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH0_0, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH0_0
        '
        Me.ComboBox_Standalone_Repeat_CH0_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH0_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH0_0.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH0_0.Location = New System.Drawing.Point(281, 139)
        Me.ComboBox_Standalone_Repeat_CH0_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH0_0.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH0_0.Name = "ComboBox_Standalone_Repeat_CH0_0"
        Me.ComboBox_Standalone_Repeat_CH0_0.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH0_0.TabIndex = 232
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH0_0, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_14
        '
        Me.ComboBox_Standalone_SeqNo_CH1_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_14.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_14.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_14.Location = New System.Drawing.Point(198, 531)
        Me.ComboBox_Standalone_SeqNo_CH1_14.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_14.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_14.Name = "ComboBox_Standalone_SeqNo_CH1_14"
        Me.ComboBox_Standalone_SeqNo_CH1_14.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_14.TabIndex = 384
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_14, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_SeqNo_CH1_13
        '
        Me.ComboBox_Standalone_SeqNo_CH1_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_13.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_13.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_13.Location = New System.Drawing.Point(198, 502)
        Me.ComboBox_Standalone_SeqNo_CH1_13.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_13.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_13.Name = "ComboBox_Standalone_SeqNo_CH1_13"
        Me.ComboBox_Standalone_SeqNo_CH1_13.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_13.TabIndex = 380
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_13, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'TextBox_KEYCODE0
        '
        Me.TextBox_KEYCODE0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_KEYCODE0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_KEYCODE0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_KEYCODE0.Location = New System.Drawing.Point(682, 48)
        Me.TextBox_KEYCODE0.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_KEYCODE0.Multiline = True
        Me.TextBox_KEYCODE0.Name = "TextBox_KEYCODE0"
        Me.TextBox_KEYCODE0.ReadOnly = True
        Me.TextBox_KEYCODE0.Size = New System.Drawing.Size(120, 22)
        Me.TextBox_KEYCODE0.TabIndex = 261
        Me.ToolTip1.SetToolTip(Me.TextBox_KEYCODE0, "automatically set from playlist file")
        '
        'TextBox_KEYCODE1
        '
        Me.TextBox_KEYCODE1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_KEYCODE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_KEYCODE1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_KEYCODE1.Location = New System.Drawing.Point(682, 48)
        Me.TextBox_KEYCODE1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_KEYCODE1.Multiline = True
        Me.TextBox_KEYCODE1.Name = "TextBox_KEYCODE1"
        Me.TextBox_KEYCODE1.ReadOnly = True
        Me.TextBox_KEYCODE1.Size = New System.Drawing.Size(120, 22)
        Me.TextBox_KEYCODE1.TabIndex = 263
        Me.ToolTip1.SetToolTip(Me.TextBox_KEYCODE1, "automatically set from playlist file")
        '
        'TextBox_KEYCODE2
        '
        Me.TextBox_KEYCODE2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_KEYCODE2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_KEYCODE2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_KEYCODE2.Location = New System.Drawing.Point(682, 48)
        Me.TextBox_KEYCODE2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_KEYCODE2.Multiline = True
        Me.TextBox_KEYCODE2.Name = "TextBox_KEYCODE2"
        Me.TextBox_KEYCODE2.ReadOnly = True
        Me.TextBox_KEYCODE2.Size = New System.Drawing.Size(120, 22)
        Me.TextBox_KEYCODE2.TabIndex = 263
        Me.ToolTip1.SetToolTip(Me.TextBox_KEYCODE2, "automatically set from playlist file")
        '
        'TextBox_KEYCODE3
        '
        Me.TextBox_KEYCODE3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_KEYCODE3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_KEYCODE3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_KEYCODE3.Location = New System.Drawing.Point(682, 48)
        Me.TextBox_KEYCODE3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_KEYCODE3.Multiline = True
        Me.TextBox_KEYCODE3.Name = "TextBox_KEYCODE3"
        Me.TextBox_KEYCODE3.ReadOnly = True
        Me.TextBox_KEYCODE3.Size = New System.Drawing.Size(120, 22)
        Me.TextBox_KEYCODE3.TabIndex = 263
        Me.ToolTip1.SetToolTip(Me.TextBox_KEYCODE3, "automatically set from playlist file")
        '
        'TextBox_KEYCODE_standalone
        '
        Me.TextBox_KEYCODE_standalone.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_KEYCODE_standalone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_KEYCODE_standalone.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_KEYCODE_standalone.Location = New System.Drawing.Point(799, 60)
        Me.TextBox_KEYCODE_standalone.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_KEYCODE_standalone.Multiline = True
        Me.TextBox_KEYCODE_standalone.Name = "TextBox_KEYCODE_standalone"
        Me.TextBox_KEYCODE_standalone.ReadOnly = True
        Me.TextBox_KEYCODE_standalone.Size = New System.Drawing.Size(110, 22)
        Me.TextBox_KEYCODE_standalone.TabIndex = 263
        Me.ToolTip1.SetToolTip(Me.TextBox_KEYCODE_standalone, "automatically set from playlist file")
        '
        'ComboBox_Serial_SeqNo_CH0
        '
        Me.ComboBox_Serial_SeqNo_CH0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_SeqNo_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial_SeqNo_CH0.FormattingEnabled = True
        Me.ComboBox_Serial_SeqNo_CH0.Location = New System.Drawing.Point(110, 12)
        Me.ComboBox_Serial_SeqNo_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_SeqNo_CH0.MaxDropDownItems = 32
        Me.ComboBox_Serial_SeqNo_CH0.Name = "ComboBox_Serial_SeqNo_CH0"
        Me.ComboBox_Serial_SeqNo_CH0.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Serial_SeqNo_CH0.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_SeqNo_CH0, "Select Sequence No. to play")
        '
        'ComboBox_Serial_Volume_CH0
        '
        Me.ComboBox_Serial_Volume_CH0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_Volume_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial_Volume_CH0.FormattingEnabled = True
        Me.ComboBox_Serial_Volume_CH0.Location = New System.Drawing.Point(110, 58)
        Me.ComboBox_Serial_Volume_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_Volume_CH0.MaxDropDownItems = 32
        Me.ComboBox_Serial_Volume_CH0.Name = "ComboBox_Serial_Volume_CH0"
        Me.ComboBox_Serial_Volume_CH0.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Serial_Volume_CH0.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_Volume_CH0, "Select Volume")
        '
        'ComboBox_Serial_Speed
        '
        Me.ComboBox_Serial_Speed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_Speed.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial_Speed.FormattingEnabled = True
        Me.ComboBox_Serial_Speed.Location = New System.Drawing.Point(110, 79)
        Me.ComboBox_Serial_Speed.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_Speed.MaxDropDownItems = 16
        Me.ComboBox_Serial_Speed.Name = "ComboBox_Serial_Speed"
        Me.ComboBox_Serial_Speed.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Serial_Speed.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_Speed, "Select Speed")
        '
        'ComboBox_Serial_Pitch
        '
        Me.ComboBox_Serial_Pitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_Pitch.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial_Pitch.FormattingEnabled = True
        Me.ComboBox_Serial_Pitch.Location = New System.Drawing.Point(110, 101)
        Me.ComboBox_Serial_Pitch.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_Pitch.MaxDropDownItems = 16
        Me.ComboBox_Serial_Pitch.Name = "ComboBox_Serial_Pitch"
        Me.ComboBox_Serial_Pitch.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Serial_Pitch.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_Pitch, "0:100%, Enable Speed:75% to 125%, other setting:Speed:85% to 115%")
        '
        'Button_Up3db_CH0
        '
        Me.Button_Up3db_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Up3db_CH0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Up3db_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Up3db_CH0.Location = New System.Drawing.Point(296, 58)
        Me.Button_Up3db_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Up3db_CH0.Name = "Button_Up3db_CH0"
        Me.Button_Up3db_CH0.Size = New System.Drawing.Size(88, 25)
        Me.Button_Up3db_CH0.TabIndex = 51
        Me.Button_Up3db_CH0.Tag = "0"
        Me.Button_Up3db_CH0.Text = "▲ Up"
        Me.ToolTip1.SetToolTip(Me.Button_Up3db_CH0, "Volume Up CH0")
        Me.Button_Up3db_CH0.UseVisualStyleBackColor = False
        '
        'Button_Down3db_CH0
        '
        Me.Button_Down3db_CH0.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Down3db_CH0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Down3db_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Down3db_CH0.Location = New System.Drawing.Point(389, 58)
        Me.Button_Down3db_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Down3db_CH0.Name = "Button_Down3db_CH0"
        Me.Button_Down3db_CH0.Size = New System.Drawing.Size(88, 25)
        Me.Button_Down3db_CH0.TabIndex = 52
        Me.Button_Down3db_CH0.Tag = "0"
        Me.Button_Down3db_CH0.Text = "▼ Down"
        Me.ToolTip1.SetToolTip(Me.Button_Down3db_CH0, "Volume Down CH0")
        Me.Button_Down3db_CH0.UseVisualStyleBackColor = False
        '
        'ComboBox_Serial_Repeat_CH0
        '
        Me.ComboBox_Serial_Repeat_CH0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_Repeat_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial_Repeat_CH0.FormattingEnabled = True
        Me.ComboBox_Serial_Repeat_CH0.Location = New System.Drawing.Point(110, 35)
        Me.ComboBox_Serial_Repeat_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_Repeat_CH0.MaxDropDownItems = 32
        Me.ComboBox_Serial_Repeat_CH0.Name = "ComboBox_Serial_Repeat_CH0"
        Me.ComboBox_Serial_Repeat_CH0.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Serial_Repeat_CH0.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_Repeat_CH0, "Select Repeat time")
        '
        'ComboBox_Serial_SeqNo_CH1
        '
        Me.ComboBox_Serial_SeqNo_CH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_SeqNo_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial_SeqNo_CH1.FormattingEnabled = True
        Me.ComboBox_Serial_SeqNo_CH1.Location = New System.Drawing.Point(110, 12)
        Me.ComboBox_Serial_SeqNo_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_SeqNo_CH1.MaxDropDownItems = 32
        Me.ComboBox_Serial_SeqNo_CH1.Name = "ComboBox_Serial_SeqNo_CH1"
        Me.ComboBox_Serial_SeqNo_CH1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Serial_SeqNo_CH1.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_SeqNo_CH1, "Select Sequence No. to play")
        '
        'ComboBox_Serial_Volume_CH1
        '
        Me.ComboBox_Serial_Volume_CH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_Volume_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial_Volume_CH1.FormattingEnabled = True
        Me.ComboBox_Serial_Volume_CH1.ItemHeight = 13
        Me.ComboBox_Serial_Volume_CH1.Location = New System.Drawing.Point(110, 58)
        Me.ComboBox_Serial_Volume_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_Volume_CH1.MaxDropDownItems = 32
        Me.ComboBox_Serial_Volume_CH1.Name = "ComboBox_Serial_Volume_CH1"
        Me.ComboBox_Serial_Volume_CH1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Serial_Volume_CH1.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_Volume_CH1, "Select Volume")
        '
        'Button_Up3db_CH1
        '
        Me.Button_Up3db_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Up3db_CH1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Up3db_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Up3db_CH1.Location = New System.Drawing.Point(296, 58)
        Me.Button_Up3db_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Up3db_CH1.Name = "Button_Up3db_CH1"
        Me.Button_Up3db_CH1.Size = New System.Drawing.Size(88, 25)
        Me.Button_Up3db_CH1.TabIndex = 53
        Me.Button_Up3db_CH1.Tag = "1"
        Me.Button_Up3db_CH1.Text = "▲ Up"
        Me.ToolTip1.SetToolTip(Me.Button_Up3db_CH1, "Volume Up CH1")
        Me.Button_Up3db_CH1.UseVisualStyleBackColor = False
        '
        'Button_Down3db_CH1
        '
        Me.Button_Down3db_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Down3db_CH1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Down3db_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Down3db_CH1.Location = New System.Drawing.Point(389, 58)
        Me.Button_Down3db_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Down3db_CH1.Name = "Button_Down3db_CH1"
        Me.Button_Down3db_CH1.Size = New System.Drawing.Size(88, 25)
        Me.Button_Down3db_CH1.TabIndex = 54
        Me.Button_Down3db_CH1.Tag = "1"
        Me.Button_Down3db_CH1.Text = "▼ Down"
        Me.ToolTip1.SetToolTip(Me.Button_Down3db_CH1, "Volume Down CH1")
        Me.Button_Down3db_CH1.UseVisualStyleBackColor = False
        '
        'ComboBox_Serial_Repeat_CH1
        '
        Me.ComboBox_Serial_Repeat_CH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_Repeat_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial_Repeat_CH1.FormattingEnabled = True
        Me.ComboBox_Serial_Repeat_CH1.ItemHeight = 13
        Me.ComboBox_Serial_Repeat_CH1.Location = New System.Drawing.Point(110, 35)
        Me.ComboBox_Serial_Repeat_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_Repeat_CH1.Name = "ComboBox_Serial_Repeat_CH1"
        Me.ComboBox_Serial_Repeat_CH1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Serial_Repeat_CH1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_Repeat_CH1, "Select Repeat time")
        '
        'Button_Set_KEYCODE
        '
        Me.Button_Set_KEYCODE.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Set_KEYCODE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Set_KEYCODE.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Set_KEYCODE.Location = New System.Drawing.Point(528, 10)
        Me.Button_Set_KEYCODE.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Set_KEYCODE.Name = "Button_Set_KEYCODE"
        Me.Button_Set_KEYCODE.Size = New System.Drawing.Size(225, 25)
        Me.Button_Set_KEYCODE.TabIndex = 259
        Me.Button_Set_KEYCODE.Text = "Set KEYCODE"
        Me.ToolTip1.SetToolTip(Me.Button_Set_KEYCODE, "Set Customer Own KEYCODE to S1V3F35x Embedded Flash")
        Me.Button_Set_KEYCODE.UseVisualStyleBackColor = False
        '
        'ComboBox_PlayAddress
        '
        Me.ComboBox_PlayAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_PlayAddress.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_PlayAddress.FormattingEnabled = True
        Me.ComboBox_PlayAddress.Location = New System.Drawing.Point(298, 10)
        Me.ComboBox_PlayAddress.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_PlayAddress.MaxDropDownItems = 32
        Me.ComboBox_PlayAddress.Name = "ComboBox_PlayAddress"
        Me.ComboBox_PlayAddress.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox_PlayAddress.TabIndex = 264
        Me.ToolTip1.SetToolTip(Me.ComboBox_PlayAddress, "Select Target SoundROM to contorol on this tool")
        '
        'Button_Set_SoundROM
        '
        Me.Button_Set_SoundROM.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Set_SoundROM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Set_SoundROM.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Set_SoundROM.Location = New System.Drawing.Point(528, 40)
        Me.Button_Set_SoundROM.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Set_SoundROM.Name = "Button_Set_SoundROM"
        Me.Button_Set_SoundROM.Size = New System.Drawing.Size(225, 25)
        Me.Button_Set_SoundROM.TabIndex = 266
        Me.Button_Set_SoundROM.Text = "Set SoundROM"
        Me.ToolTip1.SetToolTip(Me.Button_Set_SoundROM, "Set Target SoundROM Information, Sound Mode etc to S1V3F35x")
        Me.Button_Set_SoundROM.UseVisualStyleBackColor = False
        '
        'Button_set_Preset_KEYCODE
        '
        Me.Button_set_Preset_KEYCODE.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_set_Preset_KEYCODE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_set_Preset_KEYCODE.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_set_Preset_KEYCODE.Location = New System.Drawing.Point(528, 10)
        Me.Button_set_Preset_KEYCODE.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_set_Preset_KEYCODE.Name = "Button_set_Preset_KEYCODE"
        Me.Button_set_Preset_KEYCODE.Size = New System.Drawing.Size(250, 25)
        Me.Button_set_Preset_KEYCODE.TabIndex = 269
        Me.Button_set_Preset_KEYCODE.Text = "Set Preset Demo KEYCODE"
        Me.ToolTip1.SetToolTip(Me.Button_set_Preset_KEYCODE, "Set Preset Demo KEYCODE to S1V3F35x Embedded Flash")
        Me.Button_set_Preset_KEYCODE.UseVisualStyleBackColor = False
        '
        'Button_Set_SoundROM_Preset
        '
        Me.Button_Set_SoundROM_Preset.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Set_SoundROM_Preset.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Set_SoundROM_Preset.Location = New System.Drawing.Point(528, 40)
        Me.Button_Set_SoundROM_Preset.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Set_SoundROM_Preset.Name = "Button_Set_SoundROM_Preset"
        Me.Button_Set_SoundROM_Preset.Size = New System.Drawing.Size(250, 25)
        Me.Button_Set_SoundROM_Preset.TabIndex = 266
        Me.Button_Set_SoundROM_Preset.Text = "Set SoundROM"
        Me.ToolTip1.SetToolTip(Me.Button_Set_SoundROM_Preset, "Set Target SoundROM Information, Sound Mode etc to S1V3F35x")
        Me.Button_Set_SoundROM_Preset.UseVisualStyleBackColor = False
        '
        'ComboBox_Preset_Serial_Language
        '
        Me.ComboBox_Preset_Serial_Language.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_Language.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_Language.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_Language.Location = New System.Drawing.Point(298, 10)
        Me.ComboBox_Preset_Serial_Language.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_Language.MaxDropDownItems = 32
        Me.ComboBox_Preset_Serial_Language.Name = "ComboBox_Preset_Serial_Language"
        Me.ComboBox_Preset_Serial_Language.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox_Preset_Serial_Language.TabIndex = 264
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_Language, "Select Target SoundROM")
        '
        'ComboBox_Preset_Serial_Repeat_CH1
        '
        Me.ComboBox_Preset_Serial_Repeat_CH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_Repeat_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_Repeat_CH1.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_Repeat_CH1.Location = New System.Drawing.Point(110, 35)
        Me.ComboBox_Preset_Serial_Repeat_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_Repeat_CH1.MaxDropDownItems = 32
        Me.ComboBox_Preset_Serial_Repeat_CH1.Name = "ComboBox_Preset_Serial_Repeat_CH1"
        Me.ComboBox_Preset_Serial_Repeat_CH1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Preset_Serial_Repeat_CH1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_Repeat_CH1, "Select Repeat time")
        '
        'Button_Preset_Down3db_CH1
        '
        Me.Button_Preset_Down3db_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Preset_Down3db_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Preset_Down3db_CH1.Location = New System.Drawing.Point(389, 58)
        Me.Button_Preset_Down3db_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Preset_Down3db_CH1.Name = "Button_Preset_Down3db_CH1"
        Me.Button_Preset_Down3db_CH1.Size = New System.Drawing.Size(88, 25)
        Me.Button_Preset_Down3db_CH1.TabIndex = 54
        Me.Button_Preset_Down3db_CH1.Tag = "3"
        Me.Button_Preset_Down3db_CH1.Text = "▼ Down"
        Me.ToolTip1.SetToolTip(Me.Button_Preset_Down3db_CH1, "decrease volume")
        Me.Button_Preset_Down3db_CH1.UseVisualStyleBackColor = False
        '
        'Button_Preset_Up3db_CH1
        '
        Me.Button_Preset_Up3db_CH1.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_Preset_Up3db_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Preset_Up3db_CH1.Location = New System.Drawing.Point(296, 58)
        Me.Button_Preset_Up3db_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Preset_Up3db_CH1.Name = "Button_Preset_Up3db_CH1"
        Me.Button_Preset_Up3db_CH1.Size = New System.Drawing.Size(88, 25)
        Me.Button_Preset_Up3db_CH1.TabIndex = 53
        Me.Button_Preset_Up3db_CH1.Tag = "3"
        Me.Button_Preset_Up3db_CH1.Text = "▲ Up"
        Me.ToolTip1.SetToolTip(Me.Button_Preset_Up3db_CH1, "increase volume")
        Me.Button_Preset_Up3db_CH1.UseVisualStyleBackColor = False
        '
        'ComboBox_Preset_Serial_Volume_CH1
        '
        Me.ComboBox_Preset_Serial_Volume_CH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_Volume_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_Volume_CH1.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_Volume_CH1.Location = New System.Drawing.Point(110, 58)
        Me.ComboBox_Preset_Serial_Volume_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_Volume_CH1.MaxDropDownItems = 32
        Me.ComboBox_Preset_Serial_Volume_CH1.Name = "ComboBox_Preset_Serial_Volume_CH1"
        Me.ComboBox_Preset_Serial_Volume_CH1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Preset_Serial_Volume_CH1.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_Volume_CH1, "Select Repeat time")
        '
        'ComboBox_Preset_Serial_SeqNo_CH1
        '
        Me.ComboBox_Preset_Serial_SeqNo_CH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_SeqNo_CH1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_SeqNo_CH1.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_SeqNo_CH1.Location = New System.Drawing.Point(110, 12)
        Me.ComboBox_Preset_Serial_SeqNo_CH1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_SeqNo_CH1.MaxDropDownItems = 30
        Me.ComboBox_Preset_Serial_SeqNo_CH1.Name = "ComboBox_Preset_Serial_SeqNo_CH1"
        Me.ComboBox_Preset_Serial_SeqNo_CH1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_Preset_Serial_SeqNo_CH1.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.ComboBox_Preset_Serial_SeqNo_CH1, "Select Sequence no. to play")
        '
        'ComboBox_Preset_Serial_Repeat_CH0
        '
        Me.ComboBox_Preset_Serial_Repeat_CH0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Preset_Serial_Repeat_CH0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Preset_Serial_Repeat_CH0.FormattingEnabled = True
        Me.ComboBox_Preset_Serial_Repeat_CH0.Location = New System.Drawing.Point(110, 35)
        Me.ComboBox_Preset_Serial_Repeat_CH0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Preset_Serial_Repeat_CH0.MaxDropDownItems = 32
    End Sub

End Class
