Partial Class PC_Host
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeStepPicturesLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PC_Host))
        Me.PictureBox104.Image = CType(resources.GetObject("PictureBox104.Image"), System.Drawing.Image)
        Me.PictureBox104.InitialImage = Nothing
        Me.PictureBox104.Location = New System.Drawing.Point(43, 195)
        Me.PictureBox104.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox104.TabIndex = 462
        Me.PictureBox104.TabStop = False
        '
        'PictureBox105
        '
        Me.PictureBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox105.Image = CType(resources.GetObject("PictureBox105.Image"), System.Drawing.Image)
        Me.PictureBox105.InitialImage = Nothing
        Me.PictureBox105.Location = New System.Drawing.Point(3, 195)
        Me.PictureBox105.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox105.TabIndex = 461
        Me.PictureBox105.TabStop = False
        '
        'PictureBox106
        '
        Me.PictureBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox106.ErrorImage = Nothing
        Me.PictureBox106.Image = CType(resources.GetObject("PictureBox106.Image"), System.Drawing.Image)
        Me.PictureBox106.Location = New System.Drawing.Point(83, 168)
        Me.PictureBox106.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox106.TabIndex = 460
        Me.PictureBox106.TabStop = False
        '
        'PictureBox107
        '
        Me.PictureBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox107.ErrorImage = Nothing
        Me.PictureBox107.Image = CType(resources.GetObject("PictureBox107.Image"), System.Drawing.Image)
        Me.PictureBox107.InitialImage = Nothing
        Me.PictureBox107.Location = New System.Drawing.Point(123, 168)
        Me.PictureBox107.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox107.TabIndex = 459
        Me.PictureBox107.TabStop = False
        '
        'PictureBox108
        '
        Me.PictureBox108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox108.Image = CType(resources.GetObject("PictureBox108.Image"), System.Drawing.Image)
        Me.PictureBox108.InitialImage = Nothing
        Me.PictureBox108.Location = New System.Drawing.Point(43, 168)
        Me.PictureBox108.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox108.TabIndex = 458
        Me.PictureBox108.TabStop = False
        '
        'PictureBox109
        '
        Me.PictureBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox109.Image = CType(resources.GetObject("PictureBox109.Image"), System.Drawing.Image)
        Me.PictureBox109.InitialImage = Nothing
        Me.PictureBox109.Location = New System.Drawing.Point(3, 168)
        Me.PictureBox109.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox109.Name = "PictureBox109"
        Me.PictureBox109.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox109.TabIndex = 457
        Me.PictureBox109.TabStop = False
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.Azure
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(37, 108)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(100, 13)
        Me.TextBox43.TabIndex = 456
        Me.TextBox43.Text = "PLAY button"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox110
        '
        Me.PictureBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox110.ErrorImage = Nothing
        Me.PictureBox110.Image = CType(resources.GetObject("PictureBox110.Image"), System.Drawing.Image)
        Me.PictureBox110.Location = New System.Drawing.Point(123, 139)
        Me.PictureBox110.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox110.Name = "PictureBox110"
        Me.PictureBox110.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox110.TabIndex = 455
        Me.PictureBox110.TabStop = False
        '
        'PictureBox111
        '
        Me.PictureBox111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox111.ErrorImage = Nothing
        Me.PictureBox111.Image = CType(resources.GetObject("PictureBox111.Image"), System.Drawing.Image)
        Me.PictureBox111.InitialImage = Nothing
        Me.PictureBox111.Location = New System.Drawing.Point(83, 139)
        Me.PictureBox111.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox111.TabIndex = 454
        Me.PictureBox111.TabStop = False
        '
        'PictureBox112
        '
        Me.PictureBox112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox112.Image = CType(resources.GetObject("PictureBox112.Image"), System.Drawing.Image)
        Me.PictureBox112.InitialImage = Nothing
        Me.PictureBox112.Location = New System.Drawing.Point(43, 139)
        Me.PictureBox112.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox112.TabIndex = 453
        Me.PictureBox112.TabStop = False
        '
        'PictureBox113
        '
        Me.PictureBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox113.Image = CType(resources.GetObject("PictureBox113.Image"), System.Drawing.Image)
        Me.PictureBox113.InitialImage = Nothing
        Me.PictureBox113.Location = New System.Drawing.Point(3, 139)
        Me.PictureBox113.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox113.TabIndex = 452
        Me.PictureBox113.TabStop = False
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.Azure
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(137, 125)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(10, 13)
        Me.TextBox44.TabIndex = 451
        Me.TextBox44.Text = "0"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.Azure
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(97, 125)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(10, 13)
        Me.TextBox45.TabIndex = 450
        Me.TextBox45.Text = "1"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.Azure
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(57, 125)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(10, 13)
        Me.TextBox46.TabIndex = 449
        Me.TextBox46.Text = "2"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.Azure
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(17, 125)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(10, 13)
        Me.TextBox74.TabIndex = 448
        Me.TextBox74.Text = "3"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.Azure
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox121.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(199, 122)
        Me.TextBox121.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(50, 13)
        Me.TextBox121.TabIndex = 331
        Me.TextBox121.Text = "Seq No"
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.Azure
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(281, 122)
        Me.TextBox122.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(55, 13)
        Me.TextBox122.TabIndex = 329
        Me.TextBox122.Text = "Repeat"
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.Black
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox123.ForeColor = System.Drawing.Color.White
        Me.TextBox123.Location = New System.Drawing.Point(164, 502)
        Me.TextBox123.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(30, 13)
        Me.TextBox123.TabIndex = 328
        Me.TextBox123.Text = "0xE"
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.Black
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox124.ForeColor = System.Drawing.Color.White
        Me.TextBox124.Location = New System.Drawing.Point(164, 475)
        Me.TextBox124.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(30, 13)
        Me.TextBox124.TabIndex = 327
        Me.TextBox124.Text = "0xD"
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.Black
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox125.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox125.ForeColor = System.Drawing.Color.White
        Me.TextBox125.Location = New System.Drawing.Point(164, 448)
        Me.TextBox125.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(30, 13)
        Me.TextBox125.TabIndex = 326
        Me.TextBox125.Text = "0xC"
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.Black
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox136.ForeColor = System.Drawing.Color.White
        Me.TextBox136.Location = New System.Drawing.Point(166, 139)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(30, 13)
        Me.TextBox136.TabIndex = 315
        Me.TextBox136.Text = "0x1"
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.Black
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox137.ForeColor = System.Drawing.Color.White
        Me.TextBox137.Location = New System.Drawing.Point(164, 531)
        Me.TextBox137.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(30, 13)
        Me.TextBox137.TabIndex = 314
        Me.TextBox137.Text = "0xF"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("BIZ UDPゴシック", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(2, 119)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(280, 17)
        Me.TextBox8.TabIndex = 11
        Me.TextBox8.Text = "CH0(Availabe:Speed/Tone) "
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Azure
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.TextBox113)
        Me.Panel5.Controls.Add(Me.TextBox112)
        Me.Panel5.Controls.Add(Me.TextBox111)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Volume_CH0_2)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Speed2)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Pitch2)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Volume_CH0_1)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Speed1)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Pitch1)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Volume_CH0_0)
        Me.Panel5.Controls.Add(Me.TextBox13)
        Me.Panel5.Controls.Add(Me.PictureBox41)
        Me.Panel5.Controls.Add(Me.PictureBox42)
        Me.Panel5.Controls.Add(Me.PictureBox43)
        Me.Panel5.Controls.Add(Me.PictureBox44)
        Me.Panel5.Controls.Add(Me.PictureBox45)
        Me.Panel5.Controls.Add(Me.PictureBox46)
        Me.Panel5.Controls.Add(Me.PictureBox47)
        Me.Panel5.Controls.Add(Me.PictureBox48)
        Me.Panel5.Controls.Add(Me.PictureBox49)
        Me.Panel5.Controls.Add(Me.PictureBox50)
        Me.Panel5.Controls.Add(Me.PictureBox51)
        Me.Panel5.Controls.Add(Me.PictureBox52)
        Me.Panel5.Controls.Add(Me.PictureBox53)
        Me.Panel5.Controls.Add(Me.PictureBox54)
        Me.Panel5.Controls.Add(Me.PictureBox55)
        Me.Panel5.Controls.Add(Me.PictureBox56)
        Me.Panel5.Controls.Add(Me.PictureBox57)
        Me.Panel5.Controls.Add(Me.PictureBox58)
        Me.Panel5.Controls.Add(Me.PictureBox59)
        Me.Panel5.Controls.Add(Me.PictureBox61)
        Me.Panel5.Controls.Add(Me.PictureBox63)
        Me.Panel5.Controls.Add(Me.PictureBox118)
        Me.Panel5.Controls.Add(Me.PictureBox119)
        Me.Panel5.Controls.Add(Me.PictureBox120)
        Me.Panel5.Controls.Add(Me.PictureBox121)
        Me.Panel5.Controls.Add(Me.PictureBox122)
        Me.Panel5.Controls.Add(Me.PictureBox123)
        Me.Panel5.Controls.Add(Me.PictureBox125)
        Me.Panel5.Controls.Add(Me.PictureBox17)
        Me.Panel5.Controls.Add(Me.PictureBox18)
        Me.Panel5.Controls.Add(Me.PictureBox19)
        Me.Panel5.Controls.Add(Me.PictureBox20)
        Me.Panel5.Controls.Add(Me.PictureBox21)
        Me.Panel5.Controls.Add(Me.PictureBox22)
        Me.Panel5.Controls.Add(Me.PictureBox23)
        Me.Panel5.Controls.Add(Me.PictureBox24)
        Me.Panel5.Controls.Add(Me.PictureBox29)
        Me.Panel5.Controls.Add(Me.PictureBox30)
        Me.Panel5.Controls.Add(Me.PictureBox31)
        Me.Panel5.Controls.Add(Me.PictureBox32)
        Me.Panel5.Controls.Add(Me.PictureBox33)
        Me.Panel5.Controls.Add(Me.PictureBox34)
        Me.Panel5.Controls.Add(Me.PictureBox35)
        Me.Panel5.Controls.Add(Me.PictureBox36)
        Me.Panel5.Controls.Add(Me.PictureBox9)
        Me.Panel5.Controls.Add(Me.PictureBox10)
        Me.Panel5.Controls.Add(Me.PictureBox11)
        Me.Panel5.Controls.Add(Me.PictureBox12)
        Me.Panel5.Controls.Add(Me.PictureBox13)
        Me.Panel5.Controls.Add(Me.PictureBox14)
        Me.Panel5.Controls.Add(Me.PictureBox15)
        Me.Panel5.Controls.Add(Me.PictureBox16)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Controls.Add(Me.PictureBox6)
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Controls.Add(Me.PictureBox8)
        Me.Panel5.Controls.Add(Me.TextBox61)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Speed0)
        Me.Panel5.Controls.Add(Me.TextBox53)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Pitch0)
        Me.Panel5.Controls.Add(Me.TextBox2)
        Me.Panel5.Controls.Add(Me.TextBox52)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_14)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_14)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_13)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_13)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_12)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_12)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_11)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_11)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_10)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_10)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_9)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_9)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_8)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_8)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_7)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_7)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_6)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_6)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_5)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_5)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_4)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_4)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_3)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_3)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_2)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_2)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_1)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_1)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_SeqNo_CH0_0)
        Me.Panel5.Controls.Add(Me.ComboBox_Standalone_Repeat_CH0_0)
        Me.Panel5.Controls.Add(Me.TextBox75)
        Me.Panel5.Controls.Add(Me.TextBox72)
        Me.Panel5.Controls.Add(Me.TextBox22)
        Me.Panel5.Controls.Add(Me.TextBox23)
        Me.Panel5.Controls.Add(Me.TextBox24)
        Me.Panel5.Controls.Add(Me.TextBox25)
        Me.Panel5.Controls.Add(Me.TextBox26)
        Me.Panel5.Controls.Add(Me.TextBox27)
        Me.Panel5.Controls.Add(Me.TextBox28)
        Me.Panel5.Controls.Add(Me.TextBox17)
        Me.Panel5.Controls.Add(Me.TextBox18)
        Me.Panel5.Controls.Add(Me.TextBox19)
        Me.Panel5.Controls.Add(Me.TextBox20)
        Me.Panel5.Controls.Add(Me.TextBox15)
        Me.Panel5.Controls.Add(Me.TextBox16)
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.PictureBox3)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.TextBox14)
        Me.Panel5.Controls.Add(Me.TextBox12)
        Me.Panel5.Controls.Add(Me.TextBox11)
        Me.Panel5.Controls.Add(Me.TextBox10)
        Me.Panel5.Controls.Add(Me.TextBox9)
        Me.Panel5.Location = New System.Drawing.Point(10, 126)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(350, 570)
        Me.Panel5.TabIndex = 138
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.Azure
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(229, 18)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(130, 13)
        Me.TextBox113.TabIndex = 458
        Me.TextBox113.Text = "Small,Slow.Low"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.Azure
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(171, 18)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(65, 13)
        Me.TextBox112.TabIndex = 457
        Me.TextBox112.Text = "Normal"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.Azure
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(46, 18)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(130, 13)
        Me.TextBox111.TabIndex = 456
        Me.TextBox111.Text = "Loud,Fast,High"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.Black
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(164, 531)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(30, 13)
        Me.TextBox13.TabIndex = 448
        Me.TextBox13.Text = "0xF"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox41
        '
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox41.ErrorImage = Nothing
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(123, 531)
        Me.PictureBox41.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 447
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox42.ErrorImage = Nothing
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.InitialImage = Nothing
        Me.PictureBox42.Location = New System.Drawing.Point(83, 531)
        Me.PictureBox42.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 446
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.InitialImage = Nothing
        Me.PictureBox43.Location = New System.Drawing.Point(43, 531)
        Me.PictureBox43.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabIndex = 445
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.InitialImage = Nothing
        Me.PictureBox44.Location = New System.Drawing.Point(3, 531)
        Me.PictureBox44.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 444
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox45.ErrorImage = Nothing
        Me.PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), System.Drawing.Image)
        Me.PictureBox45.Location = New System.Drawing.Point(83, 502)
        Me.PictureBox45.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 443
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox46.ErrorImage = Nothing
        Me.PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        Me.PictureBox46.InitialImage = Nothing
        Me.PictureBox46.Location = New System.Drawing.Point(123, 502)
        Me.PictureBox46.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 442
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.InitialImage = Nothing
        Me.PictureBox47.Location = New System.Drawing.Point(43, 502)
        Me.PictureBox47.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 441
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.InitialImage = Nothing
        Me.PictureBox48.Location = New System.Drawing.Point(3, 502)
        Me.PictureBox48.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 440
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox49.ErrorImage = Nothing
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(123, 475)
        Me.PictureBox49.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 439
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox50.ErrorImage = Nothing
        Me.PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
        Me.PictureBox50.InitialImage = Nothing
        Me.PictureBox50.Location = New System.Drawing.Point(83, 475)
        Me.PictureBox50.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 438
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.InitialImage = Nothing
        Me.PictureBox51.Location = New System.Drawing.Point(43, 475)
        Me.PictureBox51.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.TabIndex = 437
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.InitialImage = Nothing
        Me.PictureBox52.Location = New System.Drawing.Point(3, 475)
        Me.PictureBox52.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabIndex = 436
        Me.PictureBox52.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox53.ErrorImage = Nothing
        Me.PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), System.Drawing.Image)
        Me.PictureBox53.Location = New System.Drawing.Point(83, 448)
        Me.PictureBox53.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox53.TabIndex = 435
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox54.ErrorImage = Nothing
        Me.PictureBox54.Image = CType(resources.GetObject("PictureBox54.Image"), System.Drawing.Image)
        Me.PictureBox54.InitialImage = Nothing
        Me.PictureBox54.Location = New System.Drawing.Point(123, 448)
        Me.PictureBox54.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox54.TabIndex = 434
        Me.PictureBox54.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), System.Drawing.Image)
        Me.PictureBox55.InitialImage = Nothing
        Me.PictureBox55.Location = New System.Drawing.Point(43, 448)
        Me.PictureBox55.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 433
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox56.Image = CType(resources.GetObject("PictureBox56.Image"), System.Drawing.Image)
        Me.PictureBox56.InitialImage = Nothing
        Me.PictureBox56.Location = New System.Drawing.Point(3, 448)
        Me.PictureBox56.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox56.TabIndex = 432
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox57.ErrorImage = Nothing
        Me.PictureBox57.Image = CType(resources.GetObject("PictureBox57.Image"), System.Drawing.Image)
        Me.PictureBox57.Location = New System.Drawing.Point(123, 419)
        Me.PictureBox57.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox57.TabIndex = 431
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox58.ErrorImage = Nothing
        Me.PictureBox58.Image = CType(resources.GetObject("PictureBox58.Image"), System.Drawing.Image)
        Me.PictureBox58.InitialImage = Nothing
        Me.PictureBox58.Location = New System.Drawing.Point(83, 419)
        Me.PictureBox58.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox58.TabIndex = 430
        Me.PictureBox58.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox59.Image = CType(resources.GetObject("PictureBox59.Image"), System.Drawing.Image)
        Me.PictureBox59.InitialImage = Nothing
        Me.PictureBox59.Location = New System.Drawing.Point(43, 419)
        Me.PictureBox59.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox59.TabIndex = 429
        Me.PictureBox59.TabStop = False
        '
        'PictureBox61
        '
        Me.PictureBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox61.Image = CType(resources.GetObject("PictureBox61.Image"), System.Drawing.Image)
        Me.PictureBox61.InitialImage = Nothing
        Me.PictureBox61.Location = New System.Drawing.Point(3, 419)
        Me.PictureBox61.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox61.TabIndex = 428
        Me.PictureBox61.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox63.ErrorImage = Nothing
        Me.PictureBox63.Image = CType(resources.GetObject("PictureBox63.Image"), System.Drawing.Image)
        Me.PictureBox63.Location = New System.Drawing.Point(83, 391)
        Me.PictureBox63.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox63.TabIndex = 427
        Me.PictureBox63.TabStop = False
        '
        'PictureBox118
        '
        Me.PictureBox118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox118.ErrorImage = Nothing
        Me.PictureBox118.Image = CType(resources.GetObject("PictureBox118.Image"), System.Drawing.Image)
        Me.PictureBox118.InitialImage = Nothing
        Me.PictureBox118.Location = New System.Drawing.Point(123, 391)
        Me.PictureBox118.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox118.TabIndex = 426
        Me.PictureBox118.TabStop = False
        '
        'PictureBox119
        '
        Me.PictureBox119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox119.Image = CType(resources.GetObject("PictureBox119.Image"), System.Drawing.Image)
        Me.PictureBox119.InitialImage = Nothing
        Me.PictureBox119.Location = New System.Drawing.Point(43, 391)
        Me.PictureBox119.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox119.TabIndex = 425
        Me.PictureBox119.TabStop = False
        '
        'PictureBox120
        '
        Me.PictureBox120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox120.Image = CType(resources.GetObject("PictureBox120.Image"), System.Drawing.Image)
        Me.PictureBox120.InitialImage = Nothing
        Me.PictureBox120.Location = New System.Drawing.Point(3, 391)
        Me.PictureBox120.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox120.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox120.TabIndex = 424
        Me.PictureBox120.TabStop = False
        '
        'PictureBox121
        '
        Me.PictureBox121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox121.ErrorImage = Nothing
        Me.PictureBox121.Image = CType(resources.GetObject("PictureBox121.Image"), System.Drawing.Image)
        Me.PictureBox121.Location = New System.Drawing.Point(123, 362)
        Me.PictureBox121.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox121.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox121.TabIndex = 423
        Me.PictureBox121.TabStop = False
        '
        'PictureBox122
        '
        Me.PictureBox122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox122.ErrorImage = Nothing
        Me.PictureBox122.Image = CType(resources.GetObject("PictureBox122.Image"), System.Drawing.Image)
        Me.PictureBox122.InitialImage = Nothing
        Me.PictureBox122.Location = New System.Drawing.Point(83, 362)
        Me.PictureBox122.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox122.TabIndex = 422
        Me.PictureBox122.TabStop = False
        '
        'PictureBox123
        '
        Me.PictureBox123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox123.Image = CType(resources.GetObject("PictureBox123.Image"), System.Drawing.Image)
        Me.PictureBox123.InitialImage = Nothing
        Me.PictureBox123.Location = New System.Drawing.Point(43, 362)
        Me.PictureBox123.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox123.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox123.TabIndex = 421
        Me.PictureBox123.TabStop = False
        '
        'PictureBox125
        '
        Me.PictureBox125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox125.Image = CType(resources.GetObject("PictureBox125.Image"), System.Drawing.Image)
        Me.PictureBox125.InitialImage = Nothing
        Me.PictureBox125.Location = New System.Drawing.Point(3, 362)
        Me.PictureBox125.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox125.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox125.TabIndex = 420
        Me.PictureBox125.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.ErrorImage = Nothing
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(83, 335)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 419
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.ErrorImage = Nothing
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.InitialImage = Nothing
        Me.PictureBox18.Location = New System.Drawing.Point(123, 335)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 418
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.InitialImage = Nothing
        Me.PictureBox19.Location = New System.Drawing.Point(43, 335)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 417
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.InitialImage = Nothing
        Me.PictureBox20.Location = New System.Drawing.Point(3, 335)
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 416
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.ErrorImage = Nothing
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(123, 308)
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 415
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.ErrorImage = Nothing
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.InitialImage = Nothing
        Me.PictureBox22.Location = New System.Drawing.Point(83, 308)
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 414
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.InitialImage = Nothing
        Me.PictureBox23.Location = New System.Drawing.Point(43, 308)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 413
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.InitialImage = Nothing
        Me.PictureBox24.Location = New System.Drawing.Point(3, 308)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 412
        Me.PictureBox24.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox29.ErrorImage = Nothing
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(83, 279)
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 411
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox30.ErrorImage = Nothing
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.InitialImage = Nothing
        Me.PictureBox30.Location = New System.Drawing.Point(123, 279)
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 410
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.InitialImage = Nothing
        Me.PictureBox31.Location = New System.Drawing.Point(43, 279)
        Me.PictureBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 409
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.InitialImage = Nothing
        Me.PictureBox32.Location = New System.Drawing.Point(3, 279)
        Me.PictureBox32.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 408
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox33.ErrorImage = Nothing
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(123, 251)
        Me.PictureBox33.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 407
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox34.ErrorImage = Nothing
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.InitialImage = Nothing
        Me.PictureBox34.Location = New System.Drawing.Point(83, 251)
        Me.PictureBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 406
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.InitialImage = Nothing
        Me.PictureBox35.Location = New System.Drawing.Point(43, 251)
        Me.PictureBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(40, 27)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    End Sub
End Class
