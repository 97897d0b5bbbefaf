Partial Class PC_Host
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSlotsAndCH1StepsLayout()
        Me.ComboBox_HostIF.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.ComboBox_HostIF, "available:SPI/Standalone on this tool")
        Me.ComboBox_SoundFlash.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_SoundFlash.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_SoundFlash.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.ComboBox_SoundFlash.FormattingEnabled = True
        Me.ComboBox_SoundFlash.Location = New System.Drawing.Point(178, 79)
        Me.ComboBox_SoundFlash.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_SoundFlash.Name = "ComboBox_SoundFlash"
        Me.ComboBox_SoundFlash.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_SoundFlash.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.ComboBox_SoundFlash, "Select Sound Flash")
        Me.TextBox56.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(40, 82)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(130, 15)
        Me.TextBox56.TabIndex = 56
        Me.TextBox56.Text = "Sound Flash"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox7.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(381, 82)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(150, 15)
        Me.TextBox7.TabIndex = 18
        Me.TextBox7.Text = "DAC Mode"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox6.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(382, 58)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(150, 15)
        Me.TextBox6.TabIndex = 16
        Me.TextBox6.Text = "Sound Mode"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(20, 58)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(150, 15)
        Me.TextBox3.TabIndex = 13
        Me.TextBox3.Text = "Host Interface"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ComboBox_Product.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Product.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Product.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.ComboBox_Product.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_Product.FormattingEnabled = True
        Me.ComboBox_Product.Location = New System.Drawing.Point(178, 32)
        Me.ComboBox_Product.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Product.Name = "ComboBox_Product"
        Me.ComboBox_Product.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox_Product.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ComboBox_Product, "Select Product")
        Me.TextBox4.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(20, 34)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(150, 15)
        Me.TextBox4.TabIndex = 11
        Me.TextBox4.Text = "Product"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_ReadSoundROM.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox_ReadSoundROM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_ReadSoundROM.Font = New System.Drawing.Font("BIZ UDPゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_ReadSoundROM.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox_ReadSoundROM.Location = New System.Drawing.Point(2, 2)
        Me.TextBox_ReadSoundROM.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_ReadSoundROM.Name = "TextBox_ReadSoundROM"
        Me.TextBox_ReadSoundROM.Size = New System.Drawing.Size(500, 20)
        Me.TextBox_ReadSoundROM.TabIndex = 10
        Me.TextBox_ReadSoundROM.Text = "STEP1: Product Setting"
        Me.TextBox50.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.Font = New System.Drawing.Font("BIZ UDPゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(70, 106)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(100, 15)
        Me.TextBox50.TabIndex = 8
        Me.TextBox50.Text = "Comment"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ComboBox_Standalone_Speed0
        '
        Me.ComboBox_Standalone_Speed0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Speed0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Speed0.FormattingEnabled = True
        Me.ComboBox_Standalone_Speed0.Location = New System.Drawing.Point(65, 56)
        Me.ComboBox_Standalone_Speed0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Speed0.MaxDropDownItems = 16
        Me.ComboBox_Standalone_Speed0.Name = "ComboBox_Standalone_Speed0"
        Me.ComboBox_Standalone_Speed0.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Speed0.TabIndex = 294
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Speed0, "Initila Voice Speed")
        '
        'ComboBox_Standalone_Pitch0
        '
        Me.ComboBox_Standalone_Pitch0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Pitch0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_Standalone_Pitch0.FormattingEnabled = True
        Me.ComboBox_Standalone_Pitch0.Location = New System.Drawing.Point(65, 78)
        Me.ComboBox_Standalone_Pitch0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Pitch0.MaxDropDownItems = 16
        Me.ComboBox_Standalone_Pitch0.Name = "ComboBox_Standalone_Pitch0"
        Me.ComboBox_Standalone_Pitch0.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Standalone_Pitch0.TabIndex = 296
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Pitch0, "Initial Voice Pitch")
        '
        'ComboBox_Serial_WriteAddress3
        '
        Me.ComboBox_Serial_WriteAddress3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_WriteAddress3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.ComboBox_Serial_WriteAddress3.FormattingEnabled = True
        Me.ComboBox_Serial_WriteAddress3.Location = New System.Drawing.Point(202, 25)
        Me.ComboBox_Serial_WriteAddress3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_WriteAddress3.MaxDropDownItems = 32
        Me.ComboBox_Serial_WriteAddress3.Name = "ComboBox_Serial_WriteAddress3"
        Me.ComboBox_Serial_WriteAddress3.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox_Serial_WriteAddress3.TabIndex = 97
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_WriteAddress3, "Select Demo3 SoundROM Start Address")
        '
        'TextBox_Serial_Date3
        '
        Me.TextBox_Serial_Date3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Serial_Date3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_Date3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_Date3.Location = New System.Drawing.Point(622, 25)
        Me.TextBox_Serial_Date3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_Date3.Multiline = True
        Me.TextBox_Serial_Date3.Name = "TextBox_Serial_Date3"
        Me.TextBox_Serial_Date3.ReadOnly = True
        Me.TextBox_Serial_Date3.Size = New System.Drawing.Size(180, 22)
        Me.TextBox_Serial_Date3.TabIndex = 259
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_Date3, "SoundROM3 Created Date, Automatically set")
        '
        'TextBox_Serial_Size3
        '
        Me.TextBox_Serial_Size3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Serial_Size3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_Size3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_Size3.Location = New System.Drawing.Point(394, 25)
        Me.TextBox_Serial_Size3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_Size3.Multiline = True
        Me.TextBox_Serial_Size3.Name = "TextBox_Serial_Size3"
        Me.TextBox_Serial_Size3.ReadOnly = True
        Me.TextBox_Serial_Size3.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Serial_Size3.TabIndex = 257
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_Size3, "SoundROM3 Size, Automatically set")
        '
        'TextBox_Serial_SoundROM3
        '
        Me.TextBox_Serial_SoundROM3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_SoundROM3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_SoundROM3.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_Serial_SoundROM3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_SoundROM3.Name = "TextBox_Serial_SoundROM3"
        Me.TextBox_Serial_SoundROM3.ReadOnly = True
        Me.TextBox_Serial_SoundROM3.Size = New System.Drawing.Size(600, 20)
        Me.TextBox_Serial_SoundROM3.TabIndex = 103
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_SoundROM3, "SoundROM3 Path, Automatically set")
        '
        'TextBox_Serial_comment_add3
        '
        Me.TextBox_Serial_comment_add3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Serial_comment_add3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_comment_add3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_comment_add3.Location = New System.Drawing.Point(202, 49)
        Me.TextBox_Serial_comment_add3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_comment_add3.Name = "TextBox_Serial_comment_add3"
        Me.TextBox_Serial_comment_add3.Size = New System.Drawing.Size(380, 20)
        Me.TextBox_Serial_comment_add3.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_comment_add3, "Comment for SoundROM3")
        '
        'ComboBox_Serial_WriteAddress2
        '
        Me.ComboBox_Serial_WriteAddress2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_WriteAddress2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.ComboBox_Serial_WriteAddress2.FormattingEnabled = True
        Me.ComboBox_Serial_WriteAddress2.Location = New System.Drawing.Point(202, 25)
        Me.ComboBox_Serial_WriteAddress2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_WriteAddress2.MaxDropDownItems = 32
        Me.ComboBox_Serial_WriteAddress2.Name = "ComboBox_Serial_WriteAddress2"
        Me.ComboBox_Serial_WriteAddress2.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox_Serial_WriteAddress2.TabIndex = 97
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_WriteAddress2, "Select Demo2 SoundROM Start Address")
        '
        'TextBox_Serial_Date2
        '
        Me.TextBox_Serial_Date2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Serial_Date2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_Date2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_Date2.Location = New System.Drawing.Point(622, 25)
        Me.TextBox_Serial_Date2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_Date2.Multiline = True
        Me.TextBox_Serial_Date2.Name = "TextBox_Serial_Date2"
        Me.TextBox_Serial_Date2.ReadOnly = True
        Me.TextBox_Serial_Date2.Size = New System.Drawing.Size(180, 22)
        Me.TextBox_Serial_Date2.TabIndex = 259
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_Date2, "SoundROM2 Created Date, Automatically set")
        '
        'TextBox_Serial_Size2
        '
        Me.TextBox_Serial_Size2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Serial_Size2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_Size2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_Size2.Location = New System.Drawing.Point(394, 25)
        Me.TextBox_Serial_Size2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_Size2.Multiline = True
        Me.TextBox_Serial_Size2.Name = "TextBox_Serial_Size2"
        Me.TextBox_Serial_Size2.ReadOnly = True
        Me.TextBox_Serial_Size2.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Serial_Size2.TabIndex = 257
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_Size2, "SoundROM2 Size, Automatically set")
        '
        'TextBox_Serial_SoundROM2
        '
        Me.TextBox_Serial_SoundROM2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_SoundROM2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_SoundROM2.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_Serial_SoundROM2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_SoundROM2.Name = "TextBox_Serial_SoundROM2"
        Me.TextBox_Serial_SoundROM2.ReadOnly = True
        Me.TextBox_Serial_SoundROM2.Size = New System.Drawing.Size(600, 20)
        Me.TextBox_Serial_SoundROM2.TabIndex = 103
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_SoundROM2, "SoundROM2 Path, Automatically set")
        '
        'TextBox_Serial_comment_add2
        '
        Me.TextBox_Serial_comment_add2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Serial_comment_add2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_comment_add2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_comment_add2.Location = New System.Drawing.Point(202, 49)
        Me.TextBox_Serial_comment_add2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_comment_add2.Name = "TextBox_Serial_comment_add2"
        Me.TextBox_Serial_comment_add2.Size = New System.Drawing.Size(380, 20)
        Me.TextBox_Serial_comment_add2.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_comment_add2, "Comment for SoundROM2")
        '
        'ComboBox_Serial_WriteAddress1
        '
        Me.ComboBox_Serial_WriteAddress1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_WriteAddress1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.ComboBox_Serial_WriteAddress1.FormattingEnabled = True
        Me.ComboBox_Serial_WriteAddress1.Location = New System.Drawing.Point(202, 25)
        Me.ComboBox_Serial_WriteAddress1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_WriteAddress1.MaxDropDownItems = 32
        Me.ComboBox_Serial_WriteAddress1.Name = "ComboBox_Serial_WriteAddress1"
        Me.ComboBox_Serial_WriteAddress1.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox_Serial_WriteAddress1.TabIndex = 97
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_WriteAddress1, "Select Demo1 SoundROM Start Address")
        '
        'TextBox_Serial_Date1
        '
        Me.TextBox_Serial_Date1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Serial_Date1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_Date1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_Date1.Location = New System.Drawing.Point(622, 25)
        Me.TextBox_Serial_Date1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_Date1.Multiline = True
        Me.TextBox_Serial_Date1.Name = "TextBox_Serial_Date1"
        Me.TextBox_Serial_Date1.ReadOnly = True
        Me.TextBox_Serial_Date1.Size = New System.Drawing.Size(180, 22)
        Me.TextBox_Serial_Date1.TabIndex = 259
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_Date1, "SoundROM1 Created Date, Automatically set")
        '
        'TextBox_Serial_Size1
        '
        Me.TextBox_Serial_Size1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Serial_Size1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_Size1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_Size1.Location = New System.Drawing.Point(394, 25)
        Me.TextBox_Serial_Size1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_Size1.Multiline = True
        Me.TextBox_Serial_Size1.Name = "TextBox_Serial_Size1"
        Me.TextBox_Serial_Size1.ReadOnly = True
        Me.TextBox_Serial_Size1.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Serial_Size1.TabIndex = 257
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_Size1, "SoundROM1 Size, Automatically set")
        '
        'TextBox_Serial_SoundROM1
        '
        Me.TextBox_Serial_SoundROM1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_SoundROM1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_SoundROM1.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_Serial_SoundROM1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_SoundROM1.Name = "TextBox_Serial_SoundROM1"
        Me.TextBox_Serial_SoundROM1.ReadOnly = True
        Me.TextBox_Serial_SoundROM1.Size = New System.Drawing.Size(600, 20)
        Me.TextBox_Serial_SoundROM1.TabIndex = 103
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_SoundROM1, "SoundROM1 Path, Automatically set")
        '
        'TextBox_Serial_comment_add1
        '
        Me.TextBox_Serial_comment_add1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Serial_comment_add1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_comment_add1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_comment_add1.Location = New System.Drawing.Point(202, 49)
        Me.TextBox_Serial_comment_add1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_comment_add1.Name = "TextBox_Serial_comment_add1"
        Me.TextBox_Serial_comment_add1.Size = New System.Drawing.Size(380, 20)
        Me.TextBox_Serial_comment_add1.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_comment_add1, "Comment for SoundROM1")
        '
        'ComboBox_Serial_WriteAddress0
        '
        Me.ComboBox_Serial_WriteAddress0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serial_WriteAddress0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.ComboBox_Serial_WriteAddress0.FormattingEnabled = True
        Me.ComboBox_Serial_WriteAddress0.Location = New System.Drawing.Point(202, 25)
        Me.ComboBox_Serial_WriteAddress0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Serial_WriteAddress0.MaxDropDownItems = 32
        Me.ComboBox_Serial_WriteAddress0.Name = "ComboBox_Serial_WriteAddress0"
        Me.ComboBox_Serial_WriteAddress0.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox_Serial_WriteAddress0.TabIndex = 97
        Me.ToolTip1.SetToolTip(Me.ComboBox_Serial_WriteAddress0, "Select Demo0 SoundROM Start Address")
        '
        'TextBox_Serial_Date0
        '
        Me.TextBox_Serial_Date0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Serial_Date0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_Date0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_Date0.Location = New System.Drawing.Point(622, 25)
        Me.TextBox_Serial_Date0.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_Date0.Multiline = True
        Me.TextBox_Serial_Date0.Name = "TextBox_Serial_Date0"
        Me.TextBox_Serial_Date0.ReadOnly = True
        Me.TextBox_Serial_Date0.Size = New System.Drawing.Size(180, 22)
        Me.TextBox_Serial_Date0.TabIndex = 255
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_Date0, "SoundROM0 Created Date, Automatically set")
        '
        'TextBox_Serial_Size0
        '
        Me.TextBox_Serial_Size0.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Serial_Size0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_Size0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_Size0.Location = New System.Drawing.Point(394, 25)
        Me.TextBox_Serial_Size0.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_Size0.Multiline = True
        Me.TextBox_Serial_Size0.Name = "TextBox_Serial_Size0"
        Me.TextBox_Serial_Size0.ReadOnly = True
        Me.TextBox_Serial_Size0.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Serial_Size0.TabIndex = 253
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_Size0, "SoundROM0 Size, Automatically set")
        '
        'TextBox_Serial_SoundROM0
        '
        Me.TextBox_Serial_SoundROM0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_SoundROM0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_SoundROM0.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_Serial_SoundROM0.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_SoundROM0.Name = "TextBox_Serial_SoundROM0"
        Me.TextBox_Serial_SoundROM0.ReadOnly = True
        Me.TextBox_Serial_SoundROM0.Size = New System.Drawing.Size(600, 20)
        Me.TextBox_Serial_SoundROM0.TabIndex = 103
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_SoundROM0, "SoundROM0 Path, Automatically set")
        '
        'TextBox_Serial_comment_add0
        '
        Me.TextBox_Serial_comment_add0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Serial_comment_add0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Serial_comment_add0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Serial_comment_add0.Location = New System.Drawing.Point(202, 49)
        Me.TextBox_Serial_comment_add0.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Serial_comment_add0.Name = "TextBox_Serial_comment_add0"
        Me.TextBox_Serial_comment_add0.Size = New System.Drawing.Size(380, 20)
        Me.TextBox_Serial_comment_add0.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.TextBox_Serial_comment_add0, "Comment for SoundROM0")
        '
        'TextBox_Standalone_Date
        '
        Me.TextBox_Standalone_Date.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Standalone_Date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Standalone_Date.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Standalone_Date.Location = New System.Drawing.Point(554, 59)
        Me.TextBox_Standalone_Date.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Standalone_Date.Multiline = True
        Me.TextBox_Standalone_Date.Name = "TextBox_Standalone_Date"
        Me.TextBox_Standalone_Date.ReadOnly = True
        Me.TextBox_Standalone_Date.Size = New System.Drawing.Size(150, 22)
        Me.TextBox_Standalone_Date.TabIndex = 261
        Me.ToolTip1.SetToolTip(Me.TextBox_Standalone_Date, "Automatically Set")
        '
        'TextBox_Standalone_SoundROM
        '
        Me.TextBox_Standalone_SoundROM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Standalone_SoundROM.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Standalone_SoundROM.Location = New System.Drawing.Point(171, 36)
        Me.TextBox_Standalone_SoundROM.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Standalone_SoundROM.Name = "TextBox_Standalone_SoundROM"
        Me.TextBox_Standalone_SoundROM.ReadOnly = True
        Me.TextBox_Standalone_SoundROM.Size = New System.Drawing.Size(737, 20)
        Me.TextBox_Standalone_SoundROM.TabIndex = 243
        Me.ToolTip1.SetToolTip(Me.TextBox_Standalone_SoundROM, "SoundROM Path for Standalone, Automatically set")
        '
        'TextBox_Standalone_Size
        '
        Me.TextBox_Standalone_Size.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Standalone_Size.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Standalone_Size.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!)
        Me.TextBox_Standalone_Size.Location = New System.Drawing.Point(335, 59)
        Me.TextBox_Standalone_Size.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Standalone_Size.Multiline = True
        Me.TextBox_Standalone_Size.Name = "TextBox_Standalone_Size"
        Me.TextBox_Standalone_Size.ReadOnly = True
        Me.TextBox_Standalone_Size.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Standalone_Size.TabIndex = 259
        Me.ToolTip1.SetToolTip(Me.TextBox_Standalone_Size, "Automatically Set")
        '
        'ComboBox_Standalone_Repeat_CH1_14
        '
        Me.ComboBox_Standalone_Repeat_CH1_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_14.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_14.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_14.Location = New System.Drawing.Point(281, 531)
        Me.ComboBox_Standalone_Repeat_CH1_14.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_14.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_14.Name = "ComboBox_Standalone_Repeat_CH1_14"
        Me.ComboBox_Standalone_Repeat_CH1_14.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_14.TabIndex = 386
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_14, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_Repeat_CH1_13
        '
        Me.ComboBox_Standalone_Repeat_CH1_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_13.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_13.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_13.Location = New System.Drawing.Point(281, 502)
        Me.ComboBox_Standalone_Repeat_CH1_13.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_13.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_13.Name = "ComboBox_Standalone_Repeat_CH1_13"
        Me.ComboBox_Standalone_Repeat_CH1_13.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_13.TabIndex = 382
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_13, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_12
        '
        Me.ComboBox_Standalone_SeqNo_CH1_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_12.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_12.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_12.Location = New System.Drawing.Point(198, 475)
        Me.ComboBox_Standalone_SeqNo_CH1_12.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_12.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_12.Name = "ComboBox_Standalone_SeqNo_CH1_12"
        Me.ComboBox_Standalone_SeqNo_CH1_12.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_12.TabIndex = 376
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_12, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_12
        '
        Me.ComboBox_Standalone_Repeat_CH1_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_12.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_12.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_12.Location = New System.Drawing.Point(281, 475)
        Me.ComboBox_Standalone_Repeat_CH1_12.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_12.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_12.Name = "ComboBox_Standalone_Repeat_CH1_12"
        Me.ComboBox_Standalone_Repeat_CH1_12.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_12.TabIndex = 378
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_12, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_11
        '
        Me.ComboBox_Standalone_SeqNo_CH1_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_11.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_11.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_11.Location = New System.Drawing.Point(198, 448)
        Me.ComboBox_Standalone_SeqNo_CH1_11.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_11.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_11.Name = "ComboBox_Standalone_SeqNo_CH1_11"
        Me.ComboBox_Standalone_SeqNo_CH1_11.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_11.TabIndex = 372
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_11, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_11
        '
        Me.ComboBox_Standalone_Repeat_CH1_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_11.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_11.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_11.Location = New System.Drawing.Point(281, 448)
        Me.ComboBox_Standalone_Repeat_CH1_11.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_11.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_11.Name = "ComboBox_Standalone_Repeat_CH1_11"
        Me.ComboBox_Standalone_Repeat_CH1_11.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_11.TabIndex = 374
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_11, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_10
        '
        Me.ComboBox_Standalone_SeqNo_CH1_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_10.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_10.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_10.Location = New System.Drawing.Point(198, 419)
        Me.ComboBox_Standalone_SeqNo_CH1_10.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_10.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_10.Name = "ComboBox_Standalone_SeqNo_CH1_10"
        Me.ComboBox_Standalone_SeqNo_CH1_10.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_10.TabIndex = 368
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_10, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_10
        '
        Me.ComboBox_Standalone_Repeat_CH1_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_10.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_10.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_10.Location = New System.Drawing.Point(281, 419)
        Me.ComboBox_Standalone_Repeat_CH1_10.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_10.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_10.Name = "ComboBox_Standalone_Repeat_CH1_10"
        Me.ComboBox_Standalone_Repeat_CH1_10.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_10.TabIndex = 370
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_10, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_9
        '
        Me.ComboBox_Standalone_SeqNo_CH1_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_9.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_9.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_9.Location = New System.Drawing.Point(198, 391)
        Me.ComboBox_Standalone_SeqNo_CH1_9.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_9.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_9.Name = "ComboBox_Standalone_SeqNo_CH1_9"
        Me.ComboBox_Standalone_SeqNo_CH1_9.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_9.TabIndex = 364
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_9, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_9
        '
        Me.ComboBox_Standalone_Repeat_CH1_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_9.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_9.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_9.Location = New System.Drawing.Point(281, 391)
        Me.ComboBox_Standalone_Repeat_CH1_9.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_9.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_9.Name = "ComboBox_Standalone_Repeat_CH1_9"
        Me.ComboBox_Standalone_Repeat_CH1_9.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_9.TabIndex = 366
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_9, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_8
        '
        Me.ComboBox_Standalone_SeqNo_CH1_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_8.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_8.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_8.Location = New System.Drawing.Point(198, 362)
        Me.ComboBox_Standalone_SeqNo_CH1_8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_8.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_8.Name = "ComboBox_Standalone_SeqNo_CH1_8"
        Me.ComboBox_Standalone_SeqNo_CH1_8.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_8.TabIndex = 360
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_8, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_8
        '
        Me.ComboBox_Standalone_Repeat_CH1_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_8.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_8.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_8.Location = New System.Drawing.Point(281, 362)
        Me.ComboBox_Standalone_Repeat_CH1_8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_8.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_8.Name = "ComboBox_Standalone_Repeat_CH1_8"
        Me.ComboBox_Standalone_Repeat_CH1_8.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_8.TabIndex = 362
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_8, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_7
        '
        Me.ComboBox_Standalone_SeqNo_CH1_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_7.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_7.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_7.Location = New System.Drawing.Point(198, 335)
        Me.ComboBox_Standalone_SeqNo_CH1_7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_7.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_7.Name = "ComboBox_Standalone_SeqNo_CH1_7"
        Me.ComboBox_Standalone_SeqNo_CH1_7.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_7.TabIndex = 356
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_7, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_7
        '
        Me.ComboBox_Standalone_Repeat_CH1_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_7.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_7.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_7.Location = New System.Drawing.Point(281, 335)
        Me.ComboBox_Standalone_Repeat_CH1_7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_7.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_7.Name = "ComboBox_Standalone_Repeat_CH1_7"
        Me.ComboBox_Standalone_Repeat_CH1_7.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_7.TabIndex = 358
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_7, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_6
        '
        Me.ComboBox_Standalone_SeqNo_CH1_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_6.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_6.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_6.Location = New System.Drawing.Point(198, 308)
        Me.ComboBox_Standalone_SeqNo_CH1_6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_6.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_6.Name = "ComboBox_Standalone_SeqNo_CH1_6"
        Me.ComboBox_Standalone_SeqNo_CH1_6.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_6.TabIndex = 352
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_6, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_6
        '
        Me.ComboBox_Standalone_Repeat_CH1_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_6.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_6.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_6.Location = New System.Drawing.Point(281, 308)
        Me.ComboBox_Standalone_Repeat_CH1_6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_6.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_6.Name = "ComboBox_Standalone_Repeat_CH1_6"
        Me.ComboBox_Standalone_Repeat_CH1_6.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_6.TabIndex = 354
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_6, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_5
        '
        Me.ComboBox_Standalone_SeqNo_CH1_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_5.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_5.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_5.Location = New System.Drawing.Point(198, 279)
        Me.ComboBox_Standalone_SeqNo_CH1_5.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_5.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_5.Name = "ComboBox_Standalone_SeqNo_CH1_5"
        Me.ComboBox_Standalone_SeqNo_CH1_5.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_5.TabIndex = 348
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_5, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_5
        '
        Me.ComboBox_Standalone_Repeat_CH1_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_5.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_5.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_5.Location = New System.Drawing.Point(281, 279)
        Me.ComboBox_Standalone_Repeat_CH1_5.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_5.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_5.Name = "ComboBox_Standalone_Repeat_CH1_5"
        Me.ComboBox_Standalone_Repeat_CH1_5.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_5.TabIndex = 350
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_5, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_4
        '
        Me.ComboBox_Standalone_SeqNo_CH1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_4.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_4.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_4.Location = New System.Drawing.Point(198, 251)
        Me.ComboBox_Standalone_SeqNo_CH1_4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_4.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_4.Name = "ComboBox_Standalone_SeqNo_CH1_4"
        Me.ComboBox_Standalone_SeqNo_CH1_4.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_4.TabIndex = 344
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_4, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_4
        '
        Me.ComboBox_Standalone_Repeat_CH1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_4.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_4.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_4.Location = New System.Drawing.Point(281, 251)
        Me.ComboBox_Standalone_Repeat_CH1_4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_4.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_4.Name = "ComboBox_Standalone_Repeat_CH1_4"
        Me.ComboBox_Standalone_Repeat_CH1_4.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_4.TabIndex = 346
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_4, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_3
        '
        Me.ComboBox_Standalone_SeqNo_CH1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_3.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_3.Location = New System.Drawing.Point(198, 222)
        Me.ComboBox_Standalone_SeqNo_CH1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_3.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_3.Name = "ComboBox_Standalone_SeqNo_CH1_3"
        Me.ComboBox_Standalone_SeqNo_CH1_3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_3.TabIndex = 340
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_3, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_3
        '
        Me.ComboBox_Standalone_Repeat_CH1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_3.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_3.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_3.Location = New System.Drawing.Point(281, 222)
        Me.ComboBox_Standalone_Repeat_CH1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_3.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_3.Name = "ComboBox_Standalone_Repeat_CH1_3"
        Me.ComboBox_Standalone_Repeat_CH1_3.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_3.TabIndex = 342
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_3, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_2
        '
        Me.ComboBox_Standalone_SeqNo_CH1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_2.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_2.Location = New System.Drawing.Point(198, 195)
        Me.ComboBox_Standalone_SeqNo_CH1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_2.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_2.Name = "ComboBox_Standalone_SeqNo_CH1_2"
        Me.ComboBox_Standalone_SeqNo_CH1_2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_2.TabIndex = 336
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_2, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_2
        '
        Me.ComboBox_Standalone_Repeat_CH1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_2.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_2.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_2.Location = New System.Drawing.Point(281, 195)
        Me.ComboBox_Standalone_Repeat_CH1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_2.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_2.Name = "ComboBox_Standalone_Repeat_CH1_2"
        Me.ComboBox_Standalone_Repeat_CH1_2.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_2.TabIndex = 338
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_2, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_1
        '
        Me.ComboBox_Standalone_SeqNo_CH1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_1.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_1.Location = New System.Drawing.Point(198, 168)
        Me.ComboBox_Standalone_SeqNo_CH1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_1.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_1.Name = "ComboBox_Standalone_SeqNo_CH1_1"
        Me.ComboBox_Standalone_SeqNo_CH1_1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_1.TabIndex = 332
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_1, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_1
        '
        Me.ComboBox_Standalone_Repeat_CH1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_1.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_1.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_1.Location = New System.Drawing.Point(281, 168)
        Me.ComboBox_Standalone_Repeat_CH1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_1.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_1.Name = "ComboBox_Standalone_Repeat_CH1_1"
        Me.ComboBox_Standalone_Repeat_CH1_1.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_1.TabIndex = 334
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_1, "Select Repeat time(1:1time play, no repeat)")
        '
        'ComboBox_Standalone_SeqNo_CH1_0
        '
        Me.ComboBox_Standalone_SeqNo_CH1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_SeqNo_CH1_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_SeqNo_CH1_0.FormattingEnabled = True
        Me.ComboBox_Standalone_SeqNo_CH1_0.Location = New System.Drawing.Point(198, 138)
        Me.ComboBox_Standalone_SeqNo_CH1_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_SeqNo_CH1_0.MaxDropDownItems = 32
        Me.ComboBox_Standalone_SeqNo_CH1_0.Name = "ComboBox_Standalone_SeqNo_CH1_0"
        Me.ComboBox_Standalone_SeqNo_CH1_0.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Standalone_SeqNo_CH1_0.TabIndex = 313
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_SeqNo_CH1_0, "Select Sequence No.(same number with ESPER2 Sequence Number) , 0x80:STOP, 0x81:T" &
        "one Pattern1, 0x82:Tone Pattern2, 0x83:Tone Pattern3")
        '
        'ComboBox_Standalone_Repeat_CH1_0
        '
        Me.ComboBox_Standalone_Repeat_CH1_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Standalone_Repeat_CH1_0.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Standalone_Repeat_CH1_0.FormattingEnabled = True
        Me.ComboBox_Standalone_Repeat_CH1_0.Location = New System.Drawing.Point(281, 138)
        Me.ComboBox_Standalone_Repeat_CH1_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Standalone_Repeat_CH1_0.MaxDropDownItems = 32
        Me.ComboBox_Standalone_Repeat_CH1_0.Name = "ComboBox_Standalone_Repeat_CH1_0"
        Me.ComboBox_Standalone_Repeat_CH1_0.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Standalone_Repeat_CH1_0.TabIndex = 330
        Me.ToolTip1.SetToolTip(Me.ComboBox_Standalone_Repeat_CH1_0, "Select Repeat time(1:1time play, no repeat)")
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.Black
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox126.ForeColor = System.Drawing.Color.White
        Me.TextBox126.Location = New System.Drawing.Point(165, 419)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(30, 13)
        Me.TextBox126.TabIndex = 325
        Me.TextBox126.Text = "0xB"
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox126, "Select Sequence No. ")
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.Black
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox127.ForeColor = System.Drawing.Color.White
        Me.TextBox127.Location = New System.Drawing.Point(165, 391)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.Size = New System.Drawing.Size(30, 13)
        Me.TextBox127.TabIndex = 324
        Me.TextBox127.Text = "0xA"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox127, "Select Sequence No. ")
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.Black
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox128.ForeColor = System.Drawing.Color.White
        Me.TextBox128.Location = New System.Drawing.Point(165, 362)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(30, 13)
        Me.TextBox128.TabIndex = 323
        Me.TextBox128.Text = "0x9"
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox128, "Select Sequence No. ")
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.Black
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox129.ForeColor = System.Drawing.Color.White
        Me.TextBox129.Location = New System.Drawing.Point(165, 335)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(30, 13)
        Me.TextBox129.TabIndex = 322
        Me.TextBox129.Text = "0x8"
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox129, "Select Sequence No. ")
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.Black
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox130.ForeColor = System.Drawing.Color.White
        Me.TextBox130.Location = New System.Drawing.Point(165, 308)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(30, 13)
        Me.TextBox130.TabIndex = 321
        Me.TextBox130.Text = "0x7"
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox130, "Select Sequence No. ")
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.Black
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Font = New System.Drawing.Font("BIZ UDPゴシック", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox131.ForeColor = System.Drawing.Color.White
        Me.TextBox131.Location = New System.Drawing.Point(165, 279)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(30, 13)
    End Sub

End Class
