Partial Class PC_Host
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeParametersAndTonesLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PC_Host))
        '
        'ComboBoxFrequency3_2
        '
        Me.ComboBoxFrequency3_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency3_2.MaxDropDownItems = 32
        Me.ComboBoxFrequency3_2.MaxLength = 5
        Me.ComboBoxFrequency3_2.Name = "ComboBoxFrequency3_2"
        Me.ComboBoxFrequency3_2.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency3_2.TabIndex = 330
        Me.ComboBoxFrequency3_2.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency3_2, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval3_1
        '
        Me.ComboBoxInterval3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval3_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval3_1.FormattingEnabled = True
        Me.ComboBoxInterval3_1.Location = New System.Drawing.Point(222, 72)
        Me.ComboBoxInterval3_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval3_1.MaxDropDownItems = 32
        Me.ComboBoxInterval3_1.Name = "ComboBoxInterval3_1"
        Me.ComboBoxInterval3_1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval3_1.TabIndex = 328
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval3_1, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime3_1
        '
        Me.ComboBoxTime3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime3_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxTime3_1.FormattingEnabled = True
        Me.ComboBoxTime3_1.Location = New System.Drawing.Point(132, 72)
        Me.ComboBoxTime3_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime3_1.MaxDropDownItems = 32
        Me.ComboBoxTime3_1.Name = "ComboBoxTime3_1"
        Me.ComboBoxTime3_1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime3_1.TabIndex = 327
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime3_1, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency3_1
        '
        Me.ComboBoxFrequency3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency3_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency3_1.FormattingEnabled = True
        Me.ComboBoxFrequency3_1.Location = New System.Drawing.Point(60, 72)
        Me.ComboBoxFrequency3_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency3_1.MaxDropDownItems = 32
        Me.ComboBoxFrequency3_1.MaxLength = 5
        Me.ComboBoxFrequency3_1.Name = "ComboBoxFrequency3_1"
        Me.ComboBoxFrequency3_1.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency3_1.TabIndex = 325
        Me.ComboBoxFrequency3_1.Tag = "9"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency3_1, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBoxInterval3_0
        '
        Me.ComboBoxInterval3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInterval3_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxInterval3_0.FormattingEnabled = True
        Me.ComboBoxInterval3_0.Location = New System.Drawing.Point(222, 50)
        Me.ComboBoxInterval3_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxInterval3_0.MaxDropDownItems = 32
        Me.ComboBoxInterval3_0.Name = "ComboBoxInterval3_0"
        Me.ComboBoxInterval3_0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxInterval3_0.TabIndex = 323
        Me.ToolTip1.SetToolTip(Me.ComboBoxInterval3_0, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBoxTime3_0
        '
        Me.ComboBoxTime3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTime3_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxTime3_0.FormattingEnabled = True
        Me.ComboBoxTime3_0.Location = New System.Drawing.Point(132, 50)
        Me.ComboBoxTime3_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxTime3_0.MaxDropDownItems = 32
        Me.ComboBoxTime3_0.Name = "ComboBoxTime3_0"
        Me.ComboBoxTime3_0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxTime3_0.TabIndex = 321
        Me.ToolTip1.SetToolTip(Me.ComboBoxTime3_0, "Set(Select Tone Length(Available:10ms-2550ms)")
        '
        'ComboBoxFrequency3_0
        '
        Me.ComboBoxFrequency3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxFrequency3_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxFrequency3_0.FormattingEnabled = True
        Me.ComboBoxFrequency3_0.Location = New System.Drawing.Point(60, 50)
        Me.ComboBoxFrequency3_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFrequency3_0.MaxDropDownItems = 32
        Me.ComboBoxFrequency3_0.MaxLength = 5
        Me.ComboBoxFrequency3_0.Name = "ComboBoxFrequency3_0"
        Me.ComboBoxFrequency3_0.Size = New System.Drawing.Size(65, 22)
        Me.ComboBoxFrequency3_0.TabIndex = 319
        Me.ComboBoxFrequency3_0.Tag = "8"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFrequency3_0, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBox_Standalone_Volume_CH0_0
        '
        Me.ComboBox_Standalone_Volume_CH0_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Volume_CH0_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Volume_CH0_0.FormattingEnabled = True
        Me.ComboBox_Standalone_Volume_CH0_0.Location = New System.Drawing.Point(65, 34)
        Me.ComboBox_Standalone_Volume_CH0_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Volume_CH0_0.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Volume_CH0_0.Name = "ComboBox_Standalone_Volume_CH0_0"
        Me.ComboBox_Standalone_Volume_CH0_0.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Volume_CH0_0.TabIndex = 449
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Volume_CH0_0, "Initila Volume")
        '
        'button_Standalone_ExeWriteParameter
        '
        Me.button_Standalone_ExeWriteParameter.BackColor = System.Drawing.Color.AliceBlue
        Me.button_Standalone_ExeWriteParameter.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.button_Standalone_ExeWriteParameter.Image = CType(resources.GetObject("button_Standalone_ExeWriteParameter.Image"), System.Drawing.Image)
        Me.button_Standalone_ExeWriteParameter.Location = New System.Drawing.Point(90, 30)
        Me.button_Standalone_ExeWriteParameter.Margin = New System.Windows.Forms.Padding(0)
        Me.button_Standalone_ExeWriteParameter.Name = "button_Standalone_ExeWriteParameter"
        Me.button_Standalone_ExeWriteParameter.Size = New System.Drawing.Size(68, 68)
        Me.button_Standalone_ExeWriteParameter.TabIndex = 290
        Me.ToolTip1.SetToolTip(Me.button_Standalone_ExeWriteParameter, "Write Standalone Parameter to S1V3F35x Embedded Flash")
        Me.button_Standalone_ExeWriteParameter.UseVisualStyleBackColor = False
        '
        'ComboBox_Standalone_Volume_CH0_1
        '
        Me.ComboBox_Standalone_Volume_CH0_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Volume_CH0_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Volume_CH0_1.FormattingEnabled = True
        Me.ComboBox_Standalone_Volume_CH0_1.Location = New System.Drawing.Point(158, 34)
        Me.ComboBox_Standalone_Volume_CH0_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Volume_CH0_1.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Volume_CH0_1.Name = "ComboBox_Standalone_Volume_CH0_1"
        Me.ComboBox_Standalone_Volume_CH0_1.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Volume_CH0_1.TabIndex = 452
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Volume_CH0_1, "Changed to rhis volume after V")
        '
        'ComboBox_Standalone_Speed1
        '
        Me.ComboBox_Standalone_Speed1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Speed1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Speed1.FormattingEnabled = True
        Me.ComboBox_Standalone_Speed1.Location = New System.Drawing.Point(158, 56)
        Me.ComboBox_Standalone_Speed1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Speed1.MaxDropDownItems = 16
        Me.ComboBox_Standalone_Speed1.Name = "ComboBox_Standalone_Speed1"
        Me.ComboBox_Standalone_Speed1.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Speed1.TabIndex = 450
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Speed1, "Select Sound Speed(only for CH0)")
        '
        'ComboBox_Standalone_Pitch1
        '
        Me.ComboBox_Standalone_Pitch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Pitch1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Pitch1.FormattingEnabled = True
        Me.ComboBox_Standalone_Pitch1.Location = New System.Drawing.Point(158, 78)
        Me.ComboBox_Standalone_Pitch1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Pitch1.MaxDropDownItems = 16
        Me.ComboBox_Standalone_Pitch1.Name = "ComboBox_Standalone_Pitch1"
        Me.ComboBox_Standalone_Pitch1.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Pitch1.TabIndex = 451
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Pitch1, "Select Sound Speed(only for CH0 on S1V3F351)")
        '
        'ComboBox_Standalone_Volume_CH0_2
        '
        Me.ComboBox_Standalone_Volume_CH0_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Volume_CH0_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Volume_CH0_2.FormattingEnabled = True
        Me.ComboBox_Standalone_Volume_CH0_2.Location = New System.Drawing.Point(251, 34)
        Me.ComboBox_Standalone_Volume_CH0_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Volume_CH0_2.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Volume_CH0_2.Name = "ComboBox_Standalone_Volume_CH0_2"
        Me.ComboBox_Standalone_Volume_CH0_2.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Volume_CH0_2.TabIndex = 455
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Volume_CH0_2, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_Speed2
        '
        Me.ComboBox_Standalone_Speed2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Speed2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Speed2.FormattingEnabled = True
        Me.ComboBox_Standalone_Speed2.Location = New System.Drawing.Point(251, 56)
        Me.ComboBox_Standalone_Speed2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Speed2.MaxDropDownItems = 16
        Me.ComboBox_Standalone_Speed2.Name = "ComboBox_Standalone_Speed2"
        Me.ComboBox_Standalone_Speed2.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Speed2.TabIndex = 453
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Speed2, "Select Sound Speed(only for CH0)")
        '
        'ComboBox_Standalone_Pitch2
        '
        Me.ComboBox_Standalone_Pitch2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Pitch2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Pitch2.FormattingEnabled = True
        Me.ComboBox_Standalone_Pitch2.Location = New System.Drawing.Point(251, 78)
        Me.ComboBox_Standalone_Pitch2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Pitch2.MaxDropDownItems = 16
        Me.ComboBox_Standalone_Pitch2.Name = "ComboBox_Standalone_Pitch2"
        Me.ComboBox_Standalone_Pitch2.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Pitch2.TabIndex = 454
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Pitch2, "Select Sound Speed(only for CH0 on S1V3F351)")
        '
        'ComboBox_Standalone_Volume_CH1_2
        '
        Me.ComboBox_Standalone_Volume_CH1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Volume_CH1_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Volume_CH1_2.FormattingEnabled = True
        Me.ComboBox_Standalone_Volume_CH1_2.Location = New System.Drawing.Point(251, 34)
        Me.ComboBox_Standalone_Volume_CH1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Volume_CH1_2.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Volume_CH1_2.Name = "ComboBox_Standalone_Volume_CH1_2"
        Me.ComboBox_Standalone_Volume_CH1_2.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Volume_CH1_2.TabIndex = 516
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Volume_CH1_2, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_Volume_CH1_1
        '
        Me.ComboBox_Standalone_Volume_CH1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Volume_CH1_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Volume_CH1_1.FormattingEnabled = True
        Me.ComboBox_Standalone_Volume_CH1_1.Location = New System.Drawing.Point(158, 34)
        Me.ComboBox_Standalone_Volume_CH1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Volume_CH1_1.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Volume_CH1_1.Name = "ComboBox_Standalone_Volume_CH1_1"
        Me.ComboBox_Standalone_Volume_CH1_1.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Volume_CH1_1.TabIndex = 515
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Volume_CH1_1, "Changed to rhis volume after V")
        '
        'ComboBox_Standalone_Volume_CH1_0
        '
        Me.ComboBox_Standalone_Volume_CH1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Volume_CH1_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Volume_CH1_0.FormattingEnabled = True
        Me.ComboBox_Standalone_Volume_CH1_0.Location = New System.Drawing.Point(65, 34)
        Me.ComboBox_Standalone_Volume_CH1_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Volume_CH1_0.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Volume_CH1_0.Name = "ComboBox_Standalone_Volume_CH1_0"
        Me.ComboBox_Standalone_Volume_CH1_0.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Volume_CH1_0.TabIndex = 514
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Volume_CH1_0, "Initila Volume")
        '
        'ComboBox_DiffVolume
        '
        Me.ComboBox_DiffVolume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_DiffVolume.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_DiffVolume.FormattingEnabled = True
        Me.ComboBox_DiffVolume.Location = New System.Drawing.Point(65, 66)
        Me.ComboBox_DiffVolume.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_DiffVolume.MaxDropDownItems = 32
        Me.ComboBox_DiffVolume.Name = "ComboBox_DiffVolume"
        Me.ComboBox_DiffVolume.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_DiffVolume.TabIndex = 521
        Me.ToolTip1.SetToolTip(Me.ComboBox_DiffVolume, "CH1 Volume Down Gain on Mixing")
        '
        'TextBox_Pitch
        '
        Me.TextBox_Pitch.BackColor = System.Drawing.Color.Azure
        Me.TextBox_Pitch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Pitch.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_Pitch.Location = New System.Drawing.Point(25, 104)
        Me.TextBox_Pitch.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Pitch.Name = "TextBox_Pitch"
        Me.TextBox_Pitch.ReadOnly = True
        Me.TextBox_Pitch.Size = New System.Drawing.Size(80, 15)
        Me.TextBox_Pitch.TabIndex = 36
        Me.TextBox_Pitch.Text = "Pitch"
        Me.TextBox_Pitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox_Pitch, "0:100%, Enable Speed:75% to 125%, other setting:Speed:85% to 115%")
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.Azure
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(-5, 81)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(65, 13)
        Me.TextBox52.TabIndex = 295
        Me.TextBox52.Text = "Pitch"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox52, "0:100%, Enable Speed:75% to 125%, other setting:Speed:85% to 115%")
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.Azure
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(25, 104)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(80, 15)
        Me.TextBox42.TabIndex = 36
        Me.TextBox42.Text = "Pitch"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox42, "0:100%, Enable Speed:75% to 125%, other setting:Speed:85% to 115%")
        '
        'ComboBox_Serial0_Interval3
        '
        Me.ComboBox_Serial0_Interval3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_Interval3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Interval3.FormattingEnabled = True
        Me.ComboBox_Serial0_Interval3.Location = New System.Drawing.Point(222, 96)
        Me.ComboBox_Serial0_Interval3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Interval3.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Interval3.Name = "ComboBox_Serial0_Interval3"
        Me.ComboBox_Serial0_Interval3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Serial0_Interval3.TabIndex = 336
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Interval3, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBox_Serial0_Time3
        '
        Me.ComboBox_Serial0_Time3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_Time3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Time3.FormattingEnabled = True
        Me.ComboBox_Serial0_Time3.Location = New System.Drawing.Point(132, 96)
        Me.ComboBox_Serial0_Time3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Time3.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Time3.Name = "ComboBox_Serial0_Time3"
        Me.ComboBox_Serial0_Time3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Serial0_Time3.TabIndex = 335
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Time3, "Set(Select Tone Length(0:no output, Available Time:10ms-2550ms)")
        '
        'ComboBox_Serial0_Tone3
        '
        Me.ComboBox_Serial0_Tone3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox_Serial0_Tone3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Tone3.FormattingEnabled = True
        Me.ComboBox_Serial0_Tone3.Location = New System.Drawing.Point(60, 96)
        Me.ComboBox_Serial0_Tone3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Tone3.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Tone3.MaxLength = 5
        Me.ComboBox_Serial0_Tone3.Name = "ComboBox_Serial0_Tone3"
        Me.ComboBox_Serial0_Tone3.Size = New System.Drawing.Size(65, 22)
        Me.ComboBox_Serial0_Tone3.TabIndex = 333
        Me.ComboBox_Serial0_Tone3.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Tone3, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBox_Serial0_Interval2
        '
        Me.ComboBox_Serial0_Interval2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_Interval2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Interval2.FormattingEnabled = True
        Me.ComboBox_Serial0_Interval2.Location = New System.Drawing.Point(222, 72)
        Me.ComboBox_Serial0_Interval2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Interval2.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Interval2.Name = "ComboBox_Serial0_Interval2"
        Me.ComboBox_Serial0_Interval2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Serial0_Interval2.TabIndex = 332
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Interval2, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBox_Serial0_Time2
        '
        Me.ComboBox_Serial0_Time2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_Time2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Time2.FormattingEnabled = True
        Me.ComboBox_Serial0_Time2.Location = New System.Drawing.Point(132, 72)
        Me.ComboBox_Serial0_Time2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Time2.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Time2.Name = "ComboBox_Serial0_Time2"
        Me.ComboBox_Serial0_Time2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Serial0_Time2.TabIndex = 331
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Time2, "Set(Select Tone Length(0:no output, Available Time:10ms-2550ms)")
        '
        'ComboBox_Serial0_Tone2
        '
        Me.ComboBox_Serial0_Tone2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox_Serial0_Tone2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Tone2.FormattingEnabled = True
        Me.ComboBox_Serial0_Tone2.Location = New System.Drawing.Point(60, 72)
        Me.ComboBox_Serial0_Tone2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Tone2.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Tone2.MaxLength = 5
        Me.ComboBox_Serial0_Tone2.Name = "ComboBox_Serial0_Tone2"
        Me.ComboBox_Serial0_Tone2.Size = New System.Drawing.Size(65, 22)
        Me.ComboBox_Serial0_Tone2.TabIndex = 330
        Me.ComboBox_Serial0_Tone2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Tone2, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBox_Serial0_Interval1
        '
        Me.ComboBox_Serial0_Interval1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_Interval1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Interval1.FormattingEnabled = True
        Me.ComboBox_Serial0_Interval1.Location = New System.Drawing.Point(222, 50)
        Me.ComboBox_Serial0_Interval1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Interval1.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Interval1.Name = "ComboBox_Serial0_Interval1"
        Me.ComboBox_Serial0_Interval1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Serial0_Interval1.TabIndex = 328
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Interval1, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBox_Serial0_Time1
        '
        Me.ComboBox_Serial0_Time1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_Time1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Time1.FormattingEnabled = True
        Me.ComboBox_Serial0_Time1.Location = New System.Drawing.Point(132, 50)
        Me.ComboBox_Serial0_Time1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Time1.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Time1.Name = "ComboBox_Serial0_Time1"
        Me.ComboBox_Serial0_Time1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Serial0_Time1.TabIndex = 327
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Time1, "Set(Select Tone Length(0:no output, Available Time:10ms-2550ms)")
        '
        'ComboBox_Serial0_Tone1
        '
        Me.ComboBox_Serial0_Tone1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox_Serial0_Tone1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Tone1.FormattingEnabled = True
        Me.ComboBox_Serial0_Tone1.Location = New System.Drawing.Point(60, 50)
        Me.ComboBox_Serial0_Tone1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Tone1.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Tone1.MaxLength = 5
        Me.ComboBox_Serial0_Tone1.Name = "ComboBox_Serial0_Tone1"
        Me.ComboBox_Serial0_Tone1.Size = New System.Drawing.Size(65, 22)
        Me.ComboBox_Serial0_Tone1.TabIndex = 325
        Me.ComboBox_Serial0_Tone1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Tone1, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'ComboBox_Serial0_Interval0
        '
        Me.ComboBox_Serial0_Interval0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_Interval0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Interval0.FormattingEnabled = True
        Me.ComboBox_Serial0_Interval0.Location = New System.Drawing.Point(222, 28)
        Me.ComboBox_Serial0_Interval0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Interval0.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Interval0.Name = "ComboBox_Serial0_Interval0"
        Me.ComboBox_Serial0_Interval0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Serial0_Interval0.TabIndex = 323
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Interval0, "Set(Select) Interval Time(Available:0ms-2550ms) ")
        '
        'ComboBox_Serial0_Time0
        '
        Me.ComboBox_Serial0_Time0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_Time0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Serial0_Time0.FormattingEnabled = True
        Me.ComboBox_Serial0_Time0.Location = New System.Drawing.Point(132, 28)
        Me.ComboBox_Serial0_Time0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Time0.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Time0.Name = "ComboBox_Serial0_Time0"
        Me.ComboBox_Serial0_Time0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Serial0_Time0.TabIndex = 321
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Time0, "Set(Select Tone Length(0:no output, Available Time:10ms-2550ms)")
        '
        'ComboBox_Serial0_Tone0
        '
        Me.ComboBox_Serial0_Tone0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox_Serial0_Tone0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_Tone0.FormattingEnabled = True
        Me.ComboBox_Serial0_Tone0.Location = New System.Drawing.Point(60, 28)
        Me.ComboBox_Serial0_Tone0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_Tone0.MaxDropDownItems = 32
        Me.ComboBox_Serial0_Tone0.MaxLength = 5
        Me.ComboBox_Serial0_Tone0.Name = "ComboBox_Serial0_Tone0"
        Me.ComboBox_Serial0_Tone0.Size = New System.Drawing.Size(65, 22)
        Me.ComboBox_Serial0_Tone0.TabIndex = 319
        Me.ComboBox_Serial0_Tone0.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_Tone0, "Set(Type) Frequency(Available:31Hz–16000Hz)")
        '
        'Button_PlayTone_Serial
        '
        Me.Button_PlayTone_Serial.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_PlayTone_Serial.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_PlayTone_Serial.Image = CType(resources.GetObject("Button_PlayTone_Serial.Image"), System.Drawing.Image)
        Me.Button_PlayTone_Serial.Location = New System.Drawing.Point(434, 75)
        Me.Button_PlayTone_Serial.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_PlayTone_Serial.Name = "Button_PlayTone_Serial"
        Me.Button_PlayTone_Serial.Size = New System.Drawing.Size(42, 42)
        Me.Button_PlayTone_Serial.TabIndex = 338
        Me.Button_PlayTone_Serial.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.Button_PlayTone_Serial, "Play CH0")
        Me.Button_PlayTone_Serial.UseVisualStyleBackColor = False
        '
        'ComboBox_Serial0_rep
        '
        Me.ComboBox_Serial0_rep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial0_rep.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Serial0_rep.FormattingEnabled = True
        Me.ComboBox_Serial0_rep.Location = New System.Drawing.Point(341, 25)
        Me.ComboBox_Serial0_rep.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial0_rep.MaxDropDownItems = 32
        Me.ComboBox_Serial0_rep.Name = "ComboBox_Serial0_rep"
        Me.ComboBox_Serial0_rep.Size = New System.Drawing.Size(135, 21)
        Me.ComboBox_Serial0_rep.TabIndex = 340
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial0_rep, "Select Repeat time(1:1time play, no repeat)")
        '
        'TextBox_Standalone_WriteAddress
        '
        Me.TextBox_Standalone_WriteAddress.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Standalone_WriteAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Standalone_WriteAddress.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Standalone_WriteAddress.Location = New System.Drawing.Point(171, 59)
        Me.TextBox_Standalone_WriteAddress.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Standalone_WriteAddress.Multiline = True
        Me.TextBox_Standalone_WriteAddress.Name = "TextBox_Standalone_WriteAddress"
        Me.TextBox_Standalone_WriteAddress.ReadOnly = True
        Me.TextBox_Standalone_WriteAddress.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Standalone_WriteAddress.TabIndex = 275
        Me.TextBox_Standalone_WriteAddress.Text = "00000000"
        Me.ToolTip1.SetToolTip(Me.TextBox_Standalone_WriteAddress, "Automatically Set")
        '
        'Button_Clear0
        '
        Me.Button_Clear0.BackColor = System.Drawing.Color.LightPink
        Me.Button_Clear0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Clear0.Location = New System.Drawing.Point(0, 49)
        Me.Button_Clear0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Clear0.Name = "Button_Clear0"
        Me.Button_Clear0.Size = New System.Drawing.Size(66, 26)
        Me.Button_Clear0.TabIndex = 271
        Me.Button_Clear0.Tag = "0"
        Me.Button_Clear0.Text = "clear"
        Me.ToolTip1.SetToolTip(Me.Button_Clear0, "Clear SoundROM0 Setting")
        Me.Button_Clear0.UseVisualStyleBackColor = False
        '
        'Button_Clear1
        '
        Me.Button_Clear1.BackColor = System.Drawing.Color.LightPink
        Me.Button_Clear1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Clear1.Location = New System.Drawing.Point(0, 49)
        Me.Button_Clear1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Clear1.Name = "Button_Clear1"
        Me.Button_Clear1.Size = New System.Drawing.Size(66, 26)
        Me.Button_Clear1.TabIndex = 274
        Me.Button_Clear1.Tag = "1"
        Me.Button_Clear1.Text = "clear"
        Me.ToolTip1.SetToolTip(Me.Button_Clear1, "Clear SoundROM1 Setting")
        Me.Button_Clear1.UseVisualStyleBackColor = False
        '
        'Button_Clear2
        '
        Me.Button_Clear2.BackColor = System.Drawing.Color.LightPink
        Me.Button_Clear2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Clear2.Location = New System.Drawing.Point(0, 49)
        Me.Button_Clear2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Clear2.Name = "Button_Clear2"
        Me.Button_Clear2.Size = New System.Drawing.Size(66, 26)
        Me.Button_Clear2.TabIndex = 274
        Me.Button_Clear2.Tag = "2"
        Me.Button_Clear2.Text = "clear"
        Me.ToolTip1.SetToolTip(Me.Button_Clear2, "Clear SoundROM2 Setting")
        Me.Button_Clear2.UseVisualStyleBackColor = False
        '
        'Button_Clear3
        '
        Me.Button_Clear3.BackColor = System.Drawing.Color.LightPink
        Me.Button_Clear3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Clear3.Location = New System.Drawing.Point(0, 49)
        Me.Button_Clear3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Clear3.Name = "Button_Clear3"
        Me.Button_Clear3.Size = New System.Drawing.Size(66, 26)
        Me.Button_Clear3.TabIndex = 274
        Me.Button_Clear3.Tag = "3"
        Me.Button_Clear3.Text = "clear"
        Me.ToolTip1.SetToolTip(Me.Button_Clear3, "Clear SoundROM3 Setting")
        Me.Button_Clear3.UseVisualStyleBackColor = False
        '
        'Standalone_clear
        '
        Me.Standalone_clear.BackColor = System.Drawing.Color.LightPink
        Me.Standalone_clear.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Standalone_clear.Location = New System.Drawing.Point(1001, 74)
        Me.Standalone_clear.Margin = New System.Windows.Forms.Padding(0)
        Me.Standalone_clear.Name = "Standalone_clear"
        Me.Standalone_clear.Size = New System.Drawing.Size(66, 26)
        Me.Standalone_clear.TabIndex = 276
        Me.Standalone_clear.Tag = "0"
        Me.Standalone_clear.Text = "clear"
        Me.ToolTip1.SetToolTip(Me.Standalone_clear, "Clear Standalone SoundROM Setting")
        Me.Standalone_clear.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.SerialInterface)
        Me.TabControl1.Controls.Add(Me.Standalone)
        Me.TabControl1.Controls.Add(Me.SetPresetSpeakerParam)
        Me.TabControl1.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(10, 152)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1100, 866)
        Me.TabControl1.TabIndex = 14
        '
        'SerialInterface
        '
        Me.SerialInterface.BackColor = System.Drawing.Color.LightBlue
        Me.SerialInterface.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerialInterface.Controls.Add(Me.Panel29)
        Me.SerialInterface.Controls.Add(Me.Panel13)
        Me.SerialInterface.Controls.Add(Me.Panel7)
        Me.SerialInterface.Location = New System.Drawing.Point(4, 27)
        Me.SerialInterface.Margin = New System.Windows.Forms.Padding(2)
        Me.SerialInterface.Name = "SerialInterface"
        Me.SerialInterface.Padding = New System.Windows.Forms.Padding(2)
        Me.SerialInterface.Size = New System.Drawing.Size(1092, 835)
        Me.SerialInterface.TabIndex = 0
        Me.SerialInterface.Text = "Serial Interface"
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.LightCyan
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.Panel30)
        Me.Panel29.Controls.Add(Me.TextBox155)
        Me.Panel29.Location = New System.Drawing.Point(6, 662)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(1078, 165)
        Me.Panel29.TabIndex = 16
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Azure
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_rep)
        Me.Panel30.Controls.Add(Me.TextBox120)
        Me.Panel30.Controls.Add(Me.Button_PlayTone_Serial)
        Me.Panel30.Controls.Add(Me.TextBox119)
        Me.Panel30.Controls.Add(Me.TextBox138)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Interval3)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Time3)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Tone3)
        Me.Panel30.Controls.Add(Me.TextBox141)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Interval2)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Time2)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Tone2)
        Me.Panel30.Controls.Add(Me.TextBox144)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Interval1)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Time1)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Tone1)
        Me.Panel30.Controls.Add(Me.TextBox147)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Interval0)
        Me.Panel30.Controls.Add(Me.TextBox149)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Time0)
        Me.Panel30.Controls.Add(Me.TextBox150)
        Me.Panel30.Controls.Add(Me.ComboBox_Serial0_Tone0)
        Me.Panel30.Location = New System.Drawing.Point(42, 29)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(494, 126)
        Me.Panel30.TabIndex = 320
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.Azure
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox120.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(341, 8)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(55, 13)
        Me.TextBox120.TabIndex = 339
        Me.TextBox120.Text = "Repeat"
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.Azure
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(28, 8)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(110, 13)
        Me.TextBox119.TabIndex = 320
        Me.TextBox119.Text = "Frequency(Hz)"
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.Azure
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(5, 78)
        Me.TextBox138.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(50, 13)
        Me.TextBox138.TabIndex = 337
        Me.TextBox138.Text = "Tone2"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.Azure
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox141.Location = New System.Drawing.Point(5, 100)
        Me.TextBox141.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.Size = New System.Drawing.Size(50, 13)
        Me.TextBox141.TabIndex = 334
        Me.TextBox141.Text = "Tone3"
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.Azure
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(5, 31)
        Me.TextBox144.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Size = New System.Drawing.Size(50, 13)
        Me.TextBox144.TabIndex = 329
        Me.TextBox144.Text = "Tone0"
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.Azure
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(5, 54)
        Me.TextBox147.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Size = New System.Drawing.Size(50, 13)
        Me.TextBox147.TabIndex = 326
        Me.TextBox147.Text = "Tone1"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.Azure
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(218, 8)
        Me.TextBox149.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Size = New System.Drawing.Size(90, 13)
        Me.TextBox149.TabIndex = 324
        Me.TextBox149.Text = "Interval(ms)"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.Azure
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(132, 8)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(80, 13)
        Me.TextBox150.TabIndex = 322
        Me.TextBox150.Text = "Time(ms)"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox155.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox155.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox155.Location = New System.Drawing.Point(2, 2)
        Me.TextBox155.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Size = New System.Drawing.Size(400, 20)
        Me.TextBox155.TabIndex = 19
        Me.TextBox155.Text = "Tone Play by command"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.LightCyan
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.TextBox85)
        Me.Panel13.Controls.Add(Me.Panel10)
        Me.Panel13.Controls.Add(Me.TextBox143)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.TextBox5)
        Me.Panel13.Controls.Add(Me.Panel8)
        Me.Panel13.Controls.Add(Me.TextBox57)
        Me.Panel13.Controls.Add(Me.Panel4)
        Me.Panel13.Controls.Add(Me.TextBox_WriteSoundROM)
        Me.Panel13.Location = New System.Drawing.Point(5, 10)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1079, 373)
        Me.Panel13.TabIndex = 15
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(32, 280)
        Me.TextBox85.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(130, 17)
        Me.TextBox85.TabIndex = 112
        Me.TextBox85.Text = "SoundROM3"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Azure
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Button_Clear3)
        Me.Panel10.Controls.Add(Me.button_Serial_Save_add3)
        Me.Panel10.Controls.Add(Me.button_Serial_Search_add3)
        Me.Panel10.Controls.Add(Me.button_Serial_ExeWrite3)
        Me.Panel10.Controls.Add(Me.TextBox_Serial_comment_add3)
        Me.Panel10.Controls.Add(Me.TextBox_KEYCODE3)
        Me.Panel10.Controls.Add(Me.TextBox40)
        Me.Panel10.Controls.Add(Me.ComboBox_Serial_WriteAddress3)
        Me.Panel10.Controls.Add(Me.TextBox_Serial_Date3)
        Me.Panel10.Controls.Add(Me.TextBox176)
        Me.Panel10.Controls.Add(Me.TextBox_Serial_Size3)
        Me.Panel10.Controls.Add(Me.TextBox178)
        Me.Panel10.Controls.Add(Me.TextBox_Serial_SoundROM3)
        Me.Panel10.Controls.Add(Me.TextBox139)
        Me.Panel10.Controls.Add(Me.TextBox140)
        Me.Panel10.Controls.Add(Me.TextBox142)
        Me.Panel10.Location = New System.Drawing.Point(42, 286)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1024, 76)
        Me.Panel10.TabIndex = 111
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.Azure
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox40.Location = New System.Drawing.Point(575, 52)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(100, 15)
        Me.TextBox40.TabIndex = 262
        Me.TextBox40.Text = "KEYCODE"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.Azure
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox176.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox176.Location = New System.Drawing.Point(502, 29)
        Me.TextBox176.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ReadOnly = True
        Me.TextBox176.Size = New System.Drawing.Size(115, 15)
        Me.TextBox176.TabIndex = 258
        Me.TextBox176.Text = "Created Date"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.Azure
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(338, 29)
        Me.TextBox178.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.ReadOnly = True
        Me.TextBox178.Size = New System.Drawing.Size(50, 15)
        Me.TextBox178.TabIndex = 256
        Me.TextBox178.Text = "Size"
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.Azure
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox139.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox139.Location = New System.Drawing.Point(16, 29)
        Me.TextBox139.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Size = New System.Drawing.Size(180, 15)
        Me.TextBox139.TabIndex = 98
        Me.TextBox139.Text = "Start Address"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.Azure
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox140.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox140.Location = New System.Drawing.Point(34, 6)
        Me.TextBox140.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.Size = New System.Drawing.Size(160, 15)
        Me.TextBox140.TabIndex = 102
        Me.TextBox140.Text = "Path"
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.Azure
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(94, 52)
        Me.TextBox142.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Size = New System.Drawing.Size(100, 15)
        Me.TextBox142.TabIndex = 100
        Me.TextBox142.Text = "Comment"
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(32, 196)
        Me.TextBox143.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(130, 17)
        Me.TextBox143.TabIndex = 110
        Me.TextBox143.Text = "SoundROM2"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Azure
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Button_Clear2)
        Me.Panel14.Controls.Add(Me.button_Serial_Save_add2)
        Me.Panel14.Controls.Add(Me.button_Serial_Search_add2)
        Me.Panel14.Controls.Add(Me.button_Serial_ExeWrite2)
        Me.Panel14.Controls.Add(Me.TextBox_Serial_comment_add2)
        Me.Panel14.Controls.Add(Me.TextBox_KEYCODE2)
        Me.Panel14.Controls.Add(Me.TextBox38)
        Me.Panel14.Controls.Add(Me.ComboBox_Serial_WriteAddress2)
        Me.Panel14.Controls.Add(Me.TextBox_Serial_Date2)
        Me.Panel14.Controls.Add(Me.TextBox172)
        Me.Panel14.Controls.Add(Me.TextBox_Serial_Size2)
        Me.Panel14.Controls.Add(Me.TextBox174)
        Me.Panel14.Controls.Add(Me.TextBox_Serial_SoundROM2)
        Me.Panel14.Controls.Add(Me.TextBox145)
        Me.Panel14.Controls.Add(Me.TextBox146)
        Me.Panel14.Controls.Add(Me.TextBox148)
        Me.Panel14.Location = New System.Drawing.Point(42, 202)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1024, 76)
        Me.Panel14.TabIndex = 109
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.Azure
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox38.Location = New System.Drawing.Point(575, 52)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(100, 15)
        Me.TextBox38.TabIndex = 262
        Me.TextBox38.Text = "KEYCODE"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.Azure
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox172.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(502, 29)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(115, 15)
        Me.TextBox172.TabIndex = 258
    End Sub

End Class
