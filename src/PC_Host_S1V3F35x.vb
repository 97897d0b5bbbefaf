' Prepares the host form when it loads. It groups same-purpose controls into arrays, fills each
' drop-down from pairs of parallel tables (a shown label and a device value at the same index),
' and sets default selections. It then reads tools/config.ini, created from config_default.ini
' when absent, and overwrites those defaults with saved settings in two passes; the second pass
' handles only the standalone image fields. When a standalone image path is restored, it derives a
' playlist path and passes it to ReadPlaylist_Standalone. The arrays and tables are class fields,
' so the order of steps matters.
Imports System.IO.Ports
Imports System.Timers
Imports System.IO
Partial Public Class PC_Host
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All setup runs in this one handler, before the form is shown. Later code that indexes these
    ''' control arrays or label and value tables needs it to have reached the end. An exception
    ''' while reading the config, such as a tone field that does not parse, stops it partway and
    ''' leaves later settings at their defaults.
    ''' </summary>
    Private Sub PC_Host_S1V3F35x_load(sender As Object, e As EventArgs) Handles MyBase.Load

        set_init = 0


        'init Serial-mode
        TextBox_SoundROM = {TextBox_Serial_SoundROM0, TextBox_Serial_SoundROM1, TextBox_Serial_SoundROM2, TextBox_Serial_SoundROM3}
        TextBox_KEYCODE = {TextBox_KEYCODE0, TextBox_KEYCODE1, TextBox_KEYCODE2, TextBox_KEYCODE3}
        ComboBox_Serial_WriteAddress = {ComboBox_Serial_WriteAddress0, ComboBox_Serial_WriteAddress1, ComboBox_Serial_WriteAddress2, ComboBox_Serial_WriteAddress3}
        TextBox_Serial_Size = {TextBox_Serial_Size0, TextBox_Serial_Size1, TextBox_Serial_Size2, TextBox_Serial_Size3}
        TextBox_Serial_Date = {TextBox_Serial_Date0, TextBox_Serial_Date1, TextBox_Serial_Date2, TextBox_Serial_Date3}
        TextBox_comment_add = {TextBox_Serial_comment_add0, TextBox_Serial_comment_add1, TextBox_Serial_comment_add2, TextBox_Serial_comment_add3}
        TextBox_Serial_SoundROM = {TextBox_Serial_SoundROM0, TextBox_Serial_SoundROM1, TextBox_Serial_SoundROM2, TextBox_Serial_SoundROM3}

        'init SoundArray
        ComboBox_Standalone_SeqNo_CH0 = {ComboBox_Standalone_SeqNo_CH0_0, ComboBox_Standalone_SeqNo_CH0_1,
                                     ComboBox_Standalone_SeqNo_CH0_2, ComboBox_Standalone_SeqNo_CH0_3,
                                     ComboBox_Standalone_SeqNo_CH0_4, ComboBox_Standalone_SeqNo_CH0_5,
                                     ComboBox_Standalone_SeqNo_CH0_6, ComboBox_Standalone_SeqNo_CH0_7,
                                     ComboBox_Standalone_SeqNo_CH0_8, ComboBox_Standalone_SeqNo_CH0_9,
                                     ComboBox_Standalone_SeqNo_CH0_10, ComboBox_Standalone_SeqNo_CH0_11,
                                     ComboBox_Standalone_SeqNo_CH0_12, ComboBox_Standalone_SeqNo_CH0_13, ComboBox_Standalone_SeqNo_CH0_14}
        ' Channel 1 mirrors channel 0 slot for slot, with 15 sequence boxes indexed 0 to 14.
        ComboBox_Standalone_SeqNo_CH1 = {ComboBox_Standalone_SeqNo_CH1_0, ComboBox_Standalone_SeqNo_CH1_1,
                                     ComboBox_Standalone_SeqNo_CH1_2, ComboBox_Standalone_SeqNo_CH1_3,
                                     ComboBox_Standalone_SeqNo_CH1_4, ComboBox_Standalone_SeqNo_CH1_5,
                                     ComboBox_Standalone_SeqNo_CH1_6, ComboBox_Standalone_SeqNo_CH1_7,
                                     ComboBox_Standalone_SeqNo_CH1_8, ComboBox_Standalone_SeqNo_CH1_9,
                                     ComboBox_Standalone_SeqNo_CH1_10, ComboBox_Standalone_SeqNo_CH1_11,
                                     ComboBox_Standalone_SeqNo_CH1_12, ComboBox_Standalone_SeqNo_CH1_13, ComboBox_Standalone_SeqNo_CH1_14}
        ' The repeat arrays have the same 15 slots as the sequence arrays. The repeat section
        ' fills and defaults them in loops bounded 0 to 14, so a slot added here needs those
        ' bounds raised too.
        ComboBox_Standalone_Repeat_CH0 = {ComboBox_Standalone_Repeat_CH0_0, ComboBox_Standalone_Repeat_CH0_1,
                                     ComboBox_Standalone_Repeat_CH0_2, ComboBox_Standalone_Repeat_CH0_3,
                                     ComboBox_Standalone_Repeat_CH0_4, ComboBox_Standalone_Repeat_CH0_5,
                                     ComboBox_Standalone_Repeat_CH0_6, ComboBox_Standalone_Repeat_CH0_7,
                                     ComboBox_Standalone_Repeat_CH0_8, ComboBox_Standalone_Repeat_CH0_9,
                                     ComboBox_Standalone_Repeat_CH0_10, ComboBox_Standalone_Repeat_CH0_11,
                                     ComboBox_Standalone_Repeat_CH0_12, ComboBox_Standalone_Repeat_CH0_13, ComboBox_Standalone_Repeat_CH0_14}
        ComboBox_Standalone_Repeat_CH1 = {ComboBox_Standalone_Repeat_CH1_0, ComboBox_Standalone_Repeat_CH1_1,
                                     ComboBox_Standalone_Repeat_CH1_2, ComboBox_Standalone_Repeat_CH1_3,
                                     ComboBox_Standalone_Repeat_CH1_4, ComboBox_Standalone_Repeat_CH1_5,
                                     ComboBox_Standalone_Repeat_CH1_6, ComboBox_Standalone_Repeat_CH1_7,
                                     ComboBox_Standalone_Repeat_CH1_8, ComboBox_Standalone_Repeat_CH1_9,
                                     ComboBox_Standalone_Repeat_CH1_10, ComboBox_Standalone_Repeat_CH1_11,
                                     ComboBox_Standalone_Repeat_CH1_12, ComboBox_Standalone_Repeat_CH1_13, ComboBox_Standalone_Repeat_CH1_14}

        'Volume
        ComboBox_Standalone_Volume_CH0 = {ComboBox_Standalone_Volume_CH0_0, ComboBox_Standalone_Volume_CH0_1, ComboBox_Standalone_Volume_CH0_2}
        ' There are three volume boxes per channel, indexed 0 to 2, and each gets its own default
        ' in the volume section.
        ComboBox_Standalone_Volume_CH1 = {ComboBox_Standalone_Volume_CH1_0, ComboBox_Standalone_Volume_CH1_1, ComboBox_Standalone_Volume_CH1_2}
        'Speed
        ComboBox_Standalone_Speed = {ComboBox_Standalone_Speed0, ComboBox_Standalone_Speed1, ComboBox_Standalone_Speed2}
        'Pitch
        ComboBox_Standalone_Pitch = {ComboBox_Standalone_Pitch0, ComboBox_Standalone_Pitch1, ComboBox_Standalone_Pitch2}

        'PlayList
        'Standalone
        ComboBoxFrequency1 = {ComboBoxFrequency1_0, ComboBoxFrequency1_1,
                       ComboBoxFrequency1_2, ComboBoxFrequency1_3}
        ' Each tone set has four steps. A tone config line supplies three numbers per step, and
        ' the frequency, time and interval arrays at the same index receive them.
        ComboBoxFrequency2 = {ComboBoxFrequency2_0, ComboBoxFrequency2_1,
                       ComboBoxFrequency2_2, ComboBoxFrequency2_3}
        ComboBoxFrequency3 = {ComboBoxFrequency3_0, ComboBoxFrequency3_1,
                       ComboBoxFrequency3_2, ComboBoxFrequency3_3}

        ComboBoxTime1 = {ComboBoxTime1_0, ComboBoxTime1_1,
                       ComboBoxTime1_2, ComboBoxTime1_3}
        ComboBoxTime2 = {ComboBoxTime2_0, ComboBoxTime2_1,
                       ComboBoxTime2_2, ComboBoxTime2_3}
        ComboBoxTime3 = {ComboBoxTime3_0, ComboBoxTime3_1,
                       ComboBoxTime3_2, ComboBoxTime3_3}

        ComboBoxInterval1 = {ComboBoxInterval1_0, ComboBoxInterval1_1,
                       ComboBoxInterval1_2, ComboBoxInterval1_3}
        ComboBoxInterval2 = {ComboBoxInterval2_0, ComboBoxInterval2_1,
                       ComboBoxInterval2_2, ComboBoxInterval2_3}
        ComboBoxInterval3 = {ComboBoxInterval3_0, ComboBoxInterval3_1,
                       ComboBoxInterval3_2, ComboBoxInterval3_3}

        'Serial
        ComboBoxSerialFrequency = {ComboBox_Serial0_Tone0, ComboBox_Serial0_Tone1,
                           ComboBox_Serial0_Tone2, ComboBox_Serial0_Tone3}
        ' The serial tone arrays wrap the ComboBox_Serial0_* controls, so the Serial_TONE config
        ' line fills them the same way as the three standalone tone sets.
        ComboBoxSerialTime = {ComboBox_Serial0_Time0, ComboBox_Serial0_Time1,
                           ComboBox_Serial0_Time2, ComboBox_Serial0_Time3}
        ComboBoxSerialInterval = {ComboBox_Serial0_Interval0, ComboBox_Serial0_Interval1,
                           ComboBox_Serial0_Interval2, ComboBox_Serial0_Interval3}

        ' With OwnerDrawFixed, the tab headers are painted through the control's DrawItem event
        ' rather than by the control itself, and every tab gets one size, set in the tab sizing
        ' lines further down.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed


        ' init general
        Dim config_path As String
        Dim config_data() As String
        Dim config_HostIF() As String
        Dim config_SoundFlash() As String
        Dim config_SoundMode() As String
        Dim config_DACMode() As String
        Dim config_Piezo() As String
        Dim config_PiezoPower() As String
        Dim config_Comment() As String
        Dim config_SoundROM() As String
        Dim config_SoundAddress() As String
        Dim config_SoundSize() As String
        Dim config_Date() As String
        Dim config_Keycode() As String
        Dim config_Serial_TONE() As String
        Dim config_TONE_1() As String
        Dim config_TONE_2() As String
        Dim config_TONE_3() As String
        Dim line_Sound_info As String
        Dim board_no As Integer
        Dim config_Standalone_SoundROM() As String
        Dim config_Standalone_SoundSize() As String
        Dim config_Standalone_Date() As String
        Dim config_Tone_Repeat() As String

        ' The form is placed 10 pixels from the screen's top and left here, and again further down
        ' together with a manual start position.
        Me.Left = 10
        Me.Top = 10

        ' Product
        Product_list(0) = "S1V3F351"
        ' Product_list and the other *_list arrays are class fields. Each loop bound must match
        ' the entries written just before it (here two products, 0 to 1), so adding an entry means
        ' raising the bound and keeping the array large enough.
        Product_list(1) = "S1V3F352"
        For i As Integer = 0 To 1
            ComboBox_Product.Items.Add(Product_list(i))
        Next
        ' Left blank so no product is chosen until a Serial_Product config line supplies one.
        ComboBox_Product.Text = ""

        ' Host interface
        HostIF_list(0) = "SPI"
        HostIF_list(1) = "UART"
        HostIF_list(2) = "I2C"
        HostIF_list(3) = "Standalone"
        For i As Integer = 0 To 3
            ComboBox_HostIF.Items.Add(HostIF_list(i))
        Next
        ' SPI is the default interface until a Serial_HostInterface config line replaces it.
        ComboBox_HostIF.Text = HostIF_list(0)

        ' Sound flash
        SoundFlash_list(0) = "Embedded Flash"
        SoundFlash_list(1) = "External SPI-Flash"
        For i As Integer = 0 To 1
            ComboBox_SoundFlash.Items.Add(SoundFlash_list(i))
        Next
        ' This default is set before the sound flash handler is attached below, so it does not run
        ' that handler. A Serial_SoundFlash value applied from the config later can run it, since
        ' it may change the selected index.
        ComboBox_SoundFlash.Text = SoundFlash_list(1)

        ' Sound mode
        SoundMode_list(0) = "Speaker"
        SoundMode_list(1) = "ElectroMagneticBuzzer"
        SoundMode_list(2) = "PiezoBuzzer"
        SoundMode_list(3) = "Other"
        For i As Integer = 0 To 3
            ComboBox_SoundMode.Items.Add(SoundMode_list(i))
        Next
        ComboBox_SoundMode.Text = ""

        ' DAC mode
        DACMode_list(0) = "Speaker DAC"
        DACMode_list(1) = "Buzzer DAC"
        DACMode_list(2) = "Fully Defferential DAC"
        For i As Integer = 0 To 2
            ComboBox_DACMode.Items.Add(DACMode_list(i))
        Next
        ComboBox_DACMode.Text = ""

        ' Buzzer output
        BuzzerOutput_list(0) = "2pin"
        BuzzerOutput_list(1) = "4pin"
        For i As Integer = 0 To 1
            ComboBox_BuzzerOutput.Items.Add(BuzzerOutput_list(i))
        Next
        ComboBox_BuzzerOutput.Text = ""
        ' Buzzer output starts greyed, and the power supply box is also disabled. The config
        ' reader can still set their text, because it writes Text directly.
        ComboBox_BuzzerOutput.ForeColor = Color.Gray
        TextBox_BuzzerOutput.ForeColor = Color.Gray

        ' Piezo power supply
        PiezoPowerSupply_list(0) = "Internal"
        PiezoPowerSupply_list(1) = "External"
        For i As Integer = 0 To 1
            ComboBox_PiezoPowerSupply.Items.Add(PiezoPowerSupply_list(i))
        Next
        ComboBox_PiezoPowerSupply.Text = ""
        ComboBox_PiezoPowerSupply.Enabled = False
        ComboBox_PiezoPowerSupply.ForeColor = Color.Gray
        TextBox_PiezoPowerSupply.ForeColor = Color.Gray

        TextBox_Comment.Text = ""

        ' Volume
        volume_db(0) = "- 0.5db"
        ' volume_db and volume_value are parallel, 29 entries each (0 to 28). The label at an
        ' index is shown and the value at the same index belongs to it, so both lists must keep
        ' the same order and length.
        volume_db(1) = "- 1.0db"
        volume_db(2) = "- 1.5db"
        volume_db(3) = "- 2.0db"
        volume_db(4) = "- 2.5db"
        volume_db(5) = "- 3.0db"
        volume_db(6) = "- 3.5db"
        volume_db(7) = "- 4.0db"
        volume_db(8) = "- 4.5db"
        volume_db(9) = "- 5.0db"
        volume_db(10) = "- 5.5db"
        volume_db(11) = "- 6.0db"
        volume_db(12) = "- 6.5db"
        volume_db(13) = "- 7.0db"
        volume_db(14) = "- 7.5db"
        volume_db(15) = "- 8.0db"
        volume_db(16) = "- 8.5db"
        volume_db(17) = "- 9.0db"
        ' Past -9.0db the steps widen to 3, then 6, then 9 dB, which keeps the list to 29 entries.
        volume_db(18) = "-12.0db"
        volume_db(19) = "-15.0db"
        volume_db(20) = "-18.0db"
        volume_db(21) = "-24.0db"
        volume_db(22) = "-30.0db"
        volume_db(23) = "-36.0db"
        volume_db(24) = "-42.0db"
        volume_db(25) = "-48.0db"
        volume_db(26) = "-54.0db"
        volume_db(27) = "-63.0db:Min"
        volume_db(28) = "No Sound"
        ' Each value falls by one per 0.5 dB, computed as 0x7F minus twice the attenuation. For
        ' example, -1.0db gives 0x7F-2 = 0x7D, -12.0db gives 0x7F-24 = 0x67 and -63.0db gives
        ' 0x7F-126 = 0x01. Index 28, No Sound, is 0x00.
        volume_value(0) = "0x7E"
        volume_value(1) = "0x7D"
        volume_value(2) = "0x7C"
        volume_value(3) = "0x7B"
        volume_value(4) = "0x7A"
        volume_value(5) = "0x79"
        volume_value(6) = "0x78"
        volume_value(7) = "0x77"
        volume_value(8) = "0x76"
        volume_value(9) = "0x75"
        volume_value(10) = "0x74"
        volume_value(11) = "0x73"
        volume_value(12) = "0x72"
        volume_value(13) = "0x71"
        volume_value(14) = "0x70"
        volume_value(15) = "0x6F"
        volume_value(16) = "0x6E"
        volume_value(17) = "0x6D"
        volume_value(18) = "0x67"
        volume_value(19) = "0x61"
        volume_value(20) = "0x5B"
        volume_value(21) = "0x4F"
        volume_value(22) = "0x43"
        volume_value(23) = "0x37"
        volume_value(24) = "0x2B"
        volume_value(25) = "0x1F"
        volume_value(26) = "0x13"
        volume_value(27) = "0x01"
        volume_value(28) = "0x00"
        ' Both serial channels get all 29 labels. Their default, index 1, is - 1.0db, which pairs
        ' with 0x7D.
        For i As Integer = 0 To 28
            ComboBox_Serial_Volume_CH0.Items.Add(volume_db(i))
            ComboBox_Serial_Volume_CH1.Items.Add(volume_db(i))
        Next
        ComboBox_Serial_Volume_CH0.Text = volume_db(1)
        ComboBox_Serial_Volume_CH1.Text = volume_db(1)
        For i As Integer = 0 To 28
            ComboBox_Standalone_Volume_CH0(0).Items.Add(volume_db(i))
            ComboBox_Standalone_Volume_CH0(1).Items.Add(volume_db(i))
            ComboBox_Standalone_Volume_CH0(2).Items.Add(volume_db(i))
            ComboBox_Standalone_Volume_CH1(0).Items.Add(volume_db(i))
            ComboBox_Standalone_Volume_CH1(1).Items.Add(volume_db(i))
            ComboBox_Standalone_Volume_CH1(2).Items.Add(volume_db(i))
        Next
        ' Standalone defaults step down per slot: indexes 0, 5 and 11 are -0.5, -3.0 and -6.0 dB,
        ' paired with 0x7E, 0x79 and 0x73.
        ComboBox_Standalone_Volume_CH0(0).Text = volume_db(0)
        ComboBox_Standalone_Volume_CH0(1).Text = volume_db(5)
        ComboBox_Standalone_Volume_CH0(2).Text = volume_db(11)
        ComboBox_Standalone_Volume_CH1(0).Text = volume_db(0)
        ComboBox_Standalone_Volume_CH1(1).Text = volume_db(5)
        ComboBox_Standalone_Volume_CH1(2).Text = volume_db(11)
        ' This writes a volume label into the differential box before its own items are added. The
        ' differential section below sets the box again, and that later text is what remains.
        ComboBox_DiffVolume.Text = volume_db(11)
        For i As Integer = 0 To 28
            ComboBox_Preset_Serial_Volume_CH0.Items.Add(volume_db(i))
            ComboBox_Preset_Serial_Volume_CH1.Items.Add(volume_db(i))
        Next
        ComboBox_Preset_Serial_Volume_CH0.Text = volume_db(1)
        ComboBox_Preset_Serial_Volume_CH1.Text = volume_db(1)

        ' Differential volume
        diffvolume_db(0) = " 0db"
        diffvolume_db(1) = " 1db"
        diffvolume_db(2) = " 2db"
        diffvolume_db(3) = " 3db"
        diffvolume_db(4) = " 4db"
        diffvolume_db(5) = " 5db"
        diffvolume_db(6) = " 6db"
        diffvolume_db(7) = " 7db"
        diffvolume_db(8) = " 8db"
        diffvolume_db(9) = " 9db"
        diffvolume_db(10) = "10db"
        diffvolume_db(11) = "11db"
        diffvolume_db(12) = "12db"
        ' Differential values are twice the dB figure: 6db pairs with 0x0C and 12db with 0x18,
        ' over 13 entries, 0 to 12.
        diffvolume_value(0) = "0x00"
        diffvolume_value(1) = "0x02"
        diffvolume_value(2) = "0x04"
        diffvolume_value(3) = "0x06"
        diffvolume_value(4) = "0x08"
        diffvolume_value(5) = "0x0A"
        diffvolume_value(6) = "0x0C"
        diffvolume_value(7) = "0x0E"
        diffvolume_value(8) = "0x10"
        diffvolume_value(9) = "0x12"
        diffvolume_value(10) = "0x14"
        diffvolume_value(11) = "0x16"
        diffvolume_value(12) = "0x18"
        For i As Integer = 0 To 12
            ComboBox_DiffVolume.Items.Add(diffvolume_db(i))
        Next
        ' Index 6 selects 6db, paired with 0x0C.
        ComboBox_DiffVolume.Text = diffvolume_db(6)

        ' Speed
        speed_percent(0) = "0(=100%)"
        ' Speed labels and values are parallel like the volume tables. Index 0 carries 0 and is
        ' shown as 0(=100%), distinct from index 6, which carries 100.
        speed_percent(1) = "75%(Slow)"
        speed_percent(2) = "80%"
        speed_percent(3) = "85%"
        speed_percent(4) = "90%"
        speed_percent(5) = "95%"
        speed_percent(6) = "100%"
        speed_percent(7) = "105%"
        speed_percent(8) = "110%"
        speed_percent(9) = "115%"
        speed_percent(10) = "120%"
        speed_percent(11) = "125%(Fast)"
        speed_value(0) = "0"
        speed_value(1) = "75"
        speed_value(2) = "80"
        speed_value(3) = "85"
        speed_value(4) = "90"
        speed_value(5) = "95"
        speed_value(6) = "100"
        speed_value(7) = "105"
        speed_value(8) = "110"
        speed_value(9) = "115"
        speed_value(10) = "120"
        speed_value(11) = "125"
        For i As Integer = 0 To 11
            ComboBox_Serial_Speed.Items.Add(speed_percent(i))
        Next
        ' Serial speed starts at index 0, value 0.
        ComboBox_Serial_Speed.Text = speed_percent(0)
        For i As Integer = 0 To 11
            ComboBox_Standalone_Speed(0).Items.Add(speed_percent(i))
            ComboBox_Standalone_Speed(1).Items.Add(speed_percent(i))
            ComboBox_Standalone_Speed(2).Items.Add(speed_percent(i))
        Next
        ' Standalone slots 0 to 2 default to 115%, 100% and 85%, values 115, 100 and 85.
        ComboBox_Standalone_Speed(0).Text = speed_percent(9)
        ComboBox_Standalone_Speed(1).Text = speed_percent(6)
        ComboBox_Standalone_Speed(2).Text = speed_percent(3)
        For i As Integer = 0 To 11
            ComboBox_Preset_Serial_Speed.Items.Add(speed_percent(i))
        Next
        ComboBox_Preset_Serial_Speed.Text = speed_percent(0)

        ' Pitch
        pitch_percent(0) = "0(=100%)"
        ' The pitch tables mirror the speed tables entry for entry, with Low and High in place of
        ' Slow and Fast.
        pitch_percent(1) = "75%(Low)"
        pitch_percent(2) = "80%"
        pitch_percent(3) = "85%"
        pitch_percent(4) = "90%"
        pitch_percent(5) = "95%"
        pitch_percent(6) = "100%"
        pitch_percent(7) = "105%"
        pitch_percent(8) = "110%"
        pitch_percent(9) = "115%"
        pitch_percent(10) = "120%"
        pitch_percent(11) = "125%(High)"
        pitch_value(0) = "0"
        pitch_value(1) = "75"
        pitch_value(2) = "80"
        pitch_value(3) = "85"
        pitch_value(4) = "90"
        pitch_value(5) = "95"
        pitch_value(6) = "100"
        pitch_value(7) = "105"
        pitch_value(8) = "110"
        pitch_value(9) = "115"
        pitch_value(10) = "120"
        pitch_value(11) = "125"
        For i As Integer = 0 To 11
            ComboBox_Serial_Pitch.Items.Add(pitch_percent(i))
        Next
        ComboBox_Serial_Pitch.Text = pitch_percent(0)
        For i As Integer = 0 To 11
            ' These named boxes are the same three controls held in ComboBox_Standalone_Pitch, so
            ' filling them here fills that array's entries.
            ComboBox_Standalone_Pitch0.Items.Add(pitch_percent(i))
            ComboBox_Standalone_Pitch1.Items.Add(pitch_percent(i))
            ComboBox_Standalone_Pitch2.Items.Add(pitch_percent(i))
        Next
        ' Standalone pitch defaults are 110%, 100% and 90% for slots 0 to 2.
        ComboBox_Standalone_Pitch0.Text = pitch_percent(8)
        ComboBox_Standalone_Pitch1.Text = pitch_percent(6)
        ComboBox_Standalone_Pitch2.Text = pitch_percent(4)
        For i As Integer = 0 To 11
            ComboBox_Preset_Serial_Pitch.Items.Add(pitch_percent(i))
        Next
        ComboBox_Preset_Serial_Pitch.Text = pitch_percent(0)

        ' Repeat
        repeat_list(0) = "1(no repeat)"
        repeat_list(1) = "2"
        repeat_list(2) = "3"
        repeat_list(3) = "4"
        repeat_list(4) = "5"
        repeat_list(5) = "6"
        repeat_list(6) = "7"
        repeat_list(7) = "8"
        repeat_list(8) = "9"
        repeat_list(9) = "10"
        repeat_list(10) = "30"
        repeat_list(11) = "50"
        repeat_list(12) = "100"
        repeat_list(13) = "127"
        repeat_list(14) = "254"
        repeat_list(15) = "Forever"
        ' Each repeat label pairs with the value at the same index across 16 entries, 0 to 15.
        ' Every label's number equals its value, except Forever, which is carried as 255.
        repeat_value(0) = "1"
        repeat_value(1) = "2"
        repeat_value(2) = "3"
        repeat_value(3) = "4"
        repeat_value(4) = "5"
        repeat_value(5) = "6"
        repeat_value(6) = "7"
        repeat_value(7) = "8"
        repeat_value(8) = "9"
        repeat_value(9) = "10"
        repeat_value(10) = "30"
        repeat_value(11) = "50"
        repeat_value(12) = "100"
        repeat_value(13) = "127"
        repeat_value(14) = "254"
        repeat_value(15) = "255"
        ' The two serial channel boxes and ComboBox_Serial0_rep receive the labelled list,
        ' including Forever.
        For i As Integer = 0 To 15
            ComboBox_Serial_Repeat_CH0.Items.Add(repeat_list(i))
            ComboBox_Serial_Repeat_CH1.Items.Add(repeat_list(i))
            ComboBox_Serial0_rep.Items.Add(repeat_list(i))
        Next
        ComboBox_Serial_Repeat_CH0.Text = repeat_list(0)
        ComboBox_Serial_Repeat_CH1.Text = repeat_list(0)
        ' Standalone repeat boxes get the plain numbers 1 to 127 instead, so their lists hold
        ' neither 254 nor Forever. That is 15 slots times 2 channels times 127 items.
        For i As Integer = 0 To 14
            For j As Integer = 1 To 127
                ComboBox_Standalone_Repeat_CH0(i).Items.Add(j)
                ComboBox_Standalone_Repeat_CH1(i).Items.Add(j)
            Next
        Next
        For i As Integer = 0 To 14
            ' The default text is repeat_value(0), which is 1.
            ComboBox_Standalone_Repeat_CH0(i).Text = repeat_value(0)
            ComboBox_Standalone_Repeat_CH1(i).Text = repeat_value(0)
        Next
        ' ComboBox_Serial0_rep is given the value text 1 rather than the label 1(no repeat),
        ' although its list holds labels. A Serial_Tone_Repeat config line replaces it.
        ComboBox_Serial0_rep.Text = repeat_value(0)
        For i As Integer = 0 To 15
            ComboBox_Preset_Serial_Repeat_CH0.Items.Add(repeat_list(i))
            ComboBox_Preset_Serial_Repeat_CH1.Items.Add(repeat_list(i))
        Next
        ComboBox_Preset_Serial_Repeat_CH0.Text = repeat_list(0)
        ComboBox_Preset_Serial_Repeat_CH1.Text = repeat_list(0)

        ' Tone
        tone_name(0) = "Tone1"
        tone_name(1) = "Tone2"
        tone_name(2) = "Tone3"
        ' The tone and stop tables are only filled here as hex text beside their names; no control
        ' receives them in this handler.
        tone_value(0) = "0x81"
        tone_value(1) = "0x82"
        tone_value(2) = "0x83"
        StandaloneStop_name(0) = "Stop"
        StandaloneStop_value(0) = "0x0"

        ' Write address
        WriteAddress_list(0) = "0x00000000"
        ' Write addresses are 0x100000 (1,048,576) bytes apart, giving seven choices from
        ' 0x00000000 to 0x00600000.
        WriteAddress_list(1) = "0x00100000"
        WriteAddress_list(2) = "0x00200000"
        WriteAddress_list(3) = "0x00300000"
        WriteAddress_list(4) = "0x00400000"
        WriteAddress_list(5) = "0x00500000"
        WriteAddress_list(6) = "0x00600000"
        ' Every one of the four board address boxes gets all seven addresses.
        For i As Integer = 0 To 3
            For j As Integer = 0 To 6
                ComboBox_Serial_WriteAddress(i).Items.Add(WriteAddress_list(j))
            Next
        Next
        TextBox_Standalone_WriteAddress.Text = "00000000"
        ' From here on a choice of flash rebuilds the lists filled above.
        AddHandler ComboBox_SoundFlash.SelectedIndexChanged, AddressOf ComboBox_SoundFlash_SelectedIndexChanged

        ' Target address
        TargetAddress_list(0) = "SoundROM0"
        ' There are four targets, one per sound ROM slot, matching the four board rows grouped at
        ' the top.
        TargetAddress_list(1) = "SoundROM1"
        TargetAddress_list(2) = "SoundROM2"
        TargetAddress_list(3) = "SoundROM3"
        For i As Integer = 0 To 3
            ComboBox_PlayAddress.Items.Add(TargetAddress_list(i))
        Next

        ' Language
        Language_list(0) = "Japanese"
        ' Twelve languages, indexes 0 to 11, match the loop bound below.
        Language_list(1) = "Chinese"
        Language_list(2) = "Korean"
        Language_list(3) = "US English"
        Language_list(4) = "American Spanish"
        Language_list(5) = "Canadian French"
        Language_list(6) = "British English"
        Language_list(7) = "German"
        Language_list(8) = "French"
        Language_list(9) = "Spanish"
        Language_list(10) = "Italian"
        Language_list(11) = "Russian"
        For i As Integer = 0 To 11
            ComboBox_Preset_Serial_Language.Items.Add(Language_list(i))
        Next

        ' Tone time
        For i As Integer = 0 To 2550 Step 10
            ComboBoxTime1_0.Items.Add(i)
            ComboBoxTime1_1.Items.Add(i)
            ComboBoxTime1_2.Items.Add(i)
            ComboBoxTime1_3.Items.Add(i)
            ComboBoxTime2_0.Items.Add(i)
            ComboBoxTime2_1.Items.Add(i)
            ComboBoxTime2_2.Items.Add(i)
            ComboBoxTime2_3.Items.Add(i)
            ComboBoxTime3_0.Items.Add(i)
            ComboBoxTime3_1.Items.Add(i)
            ComboBoxTime3_2.Items.Add(i)
            ComboBoxTime3_3.Items.Add(i)
            ComboBox_Serial0_Time0.Items.Add(i)
            ComboBox_Serial0_Time1.Items.Add(i)
            ComboBox_Serial0_Time2.Items.Add(i)
            ComboBox_Serial0_Time3.Items.Add(i)
        Next
        ' Tone interval
        For i As Integer = 0 To 2550 Step 10
            ComboBoxInterval1_0.Items.Add(i)
            ComboBoxInterval1_1.Items.Add(i)
            ComboBoxInterval1_2.Items.Add(i)
            ComboBoxInterval1_3.Items.Add(i)
            ComboBoxInterval2_0.Items.Add(i)
            ComboBoxInterval2_1.Items.Add(i)
            ComboBoxInterval2_2.Items.Add(i)
            ComboBoxInterval2_3.Items.Add(i)
            ComboBoxInterval3_0.Items.Add(i)
            ComboBoxInterval3_1.Items.Add(i)
            ComboBoxInterval3_2.Items.Add(i)
            ComboBoxInterval3_3.Items.Add(i)
            ComboBox_Serial0_Interval0.Items.Add(i)
            ComboBox_Serial0_Interval1.Items.Add(i)
            ComboBox_Serial0_Interval2.Items.Add(i)
            ComboBox_Serial0_Interval3.Items.Add(i)
        Next

        SPICLK = "400000"

        ' A manual start position makes the form keep the Location set here instead of a position
        ' Windows chooses when it is shown.
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(10, 10)

        ' Fixed size mode gives every tab the 250 by 30 pixel item size, which the owner drawing
        ' set earlier paints into.
        TabControl1.SizeMode = TabSizeMode.Fixed
        TabControl1.ItemSize = New Size(250, 30)

        ' Read config data
        config_path = "tools/config.ini"
        ' The path is relative, so it resolves against the process's current directory. When the
        ' file is missing, the default file is copied in with overwrite on, and both reads below
        ' then use that copy; a missing config_default.ini makes the copy throw.
        If System.IO.File.Exists(config_path) = False Then
            System.IO.File.Copy("config_default.ini", config_path, True)
        End If
        ' Every line is matched by substring, not by prefix, and split on commas with field 1
        ' taken as the value. For example, Serial_HostInterface,UART yields UART, and text after a
        ' second comma is ignored.
        config_data = System.IO.File.ReadAllLines(config_path)

        For Each line As String In config_data
            ' The ElseIf chain applies at most one key per line, in the order listed, so a line
            ' containing two keys is handled only by the first one reached.
            If line.IndexOf("Serial_Product,") >= 0 Then
                config_HostIF = line.Split(",")
                ComboBox_Product.Text = config_HostIF(1)
            ElseIf line.IndexOf("Serial_HostInterface,") >= 0 Then
                config_HostIF = line.Split(",")
                ComboBox_HostIF.Text = config_HostIF(1)
            ElseIf line.IndexOf("Serial_SoundFlash,") >= 0 Then
                config_SoundFlash = line.Split(",")
                ComboBox_SoundFlash.Text = config_SoundFlash(1)
            ElseIf line.IndexOf("Serial_SoundMode,") >= 0 Then
                config_SoundMode = line.Split(",")
                ComboBox_SoundMode.Text = config_SoundMode(1)
            ElseIf line.IndexOf("Serial_DACMode,") >= 0 Then
                config_DACMode = line.Split(",")
                ComboBox_DACMode.Text = config_DACMode(1)
            ElseIf line.IndexOf("Serial_BuzzerOutput,") >= 0 Then
                config_Piezo = line.Split(",")
                ComboBox_BuzzerOutput.Text = config_Piezo(1)
            ElseIf line.IndexOf("Serial_BuzzerPower,") >= 0 Then
                config_PiezoPower = line.Split(",")
                ComboBox_PiezoPowerSupply.Text = config_PiezoPower(1)
            ElseIf line.IndexOf("Serial_Comment,") >= 0 Then
                config_Comment = line.Split(",")
                TextBox_Comment.Text = config_Comment(1)
            ElseIf line.IndexOf("Serial_Tone_Repeat,") >= 0 Then
                config_Tone_Repeat = line.Split(",")
                ComboBox_Serial0_rep.Text = config_Tone_Repeat(1)
            Else
                ' Lines matching none of the serial keys are tried against each board number 0 to
                ' 3. The key plus its digit, such as SoundROMSize2, picks which board's control
                ' receives field 1.
                For board_no = 0 To 3 Step 1
                    If line.IndexOf("SoundROMPath" & board_no) >= 0 Then
                        config_SoundROM = line.Split(",")
                        TextBox_Serial_SoundROM(board_no).Text = config_SoundROM(1)
                    ElseIf line.IndexOf("SoundROMAddress" & board_no) >= 0 Then
                        config_SoundAddress = line.Split(",")
                        ComboBox_Serial_WriteAddress(board_no).Text = config_SoundAddress(1)
                    ElseIf line.IndexOf("SoundROMSize" & board_no) >= 0 Then
                        config_SoundSize = line.Split(",")
                        TextBox_Serial_Size(board_no).Text = config_SoundSize(1)
                    ElseIf line.IndexOf("SoundROMDate" & board_no) >= 0 Then
                        config_Date = line.Split(",")
                        TextBox_Serial_Date(board_no).Text = config_Date(1)
                    ElseIf line.IndexOf("SoundROMComment" & board_no) >= 0 Then
                        ' The comment field reuses config_Date as its scratch array. Only field 1
                        ' is read right after the split, so sharing the variable has no effect on
                        ' the date.
                        config_Date = line.Split(",")
                        TextBox_comment_add(board_no).Text = config_Date(1)
                    ElseIf line.IndexOf("SoundROMKeycode" & board_no) >= 0 Then
                        config_Keycode = line.Split(",")
                        TextBox_KEYCODE(board_no).Text = config_Keycode(1)
                    ElseIf line.IndexOf("Serial_TONE,") >= 0 Then
                        ' Serial_TONE carries 12 numbers after the key, as four triples of
                        ' frequency, time and interval. Step i reads fields i*3+1 to i*3+3, so
                        ' step 2 uses fields 7, 8 and 9. Short.Parse throws on a missing or
                        ' non-numeric field, and the parsed number is written back as text, so
                        ' 0050 shows as 50.
                        config_Serial_TONE = line.Split(",")
                        For i As Integer = 0 To 3
                            ComboBoxSerialFrequency(i).Text = Short.Parse(config_Serial_TONE(i * 3 + 1))
                            ComboBoxSerialTime(i).Text = Short.Parse(config_Serial_TONE(i * 3 + 2))
                            ComboBoxSerialInterval(i).Text = Short.Parse(config_Serial_TONE(i * 3 + 3))
                        Next
                    ElseIf line.IndexOf("TONE_1,") >= 0 Then
                        ' TONE_1 to TONE_3 use the same triple layout and fill the three
                        ' standalone tone sets.
                        config_TONE_1 = line.Split(",")
                        For i As Integer = 0 To 3
                            ComboBoxFrequency1(i).Text = Short.Parse(config_TONE_1(i * 3 + 1))
                            ComboBoxTime1(i).Text = Short.Parse(config_TONE_1(i * 3 + 2))
                            ComboBoxInterval1(i).Text = Short.Parse(config_TONE_1(i * 3 + 3))
                        Next
                    ElseIf line.IndexOf("TONE_2,") >= 0 Then
                        config_TONE_2 = line.Split(",")
                        For i As Integer = 0 To 3
                            ComboBoxFrequency2(i).Text = Short.Parse(config_TONE_2(i * 3 + 1))
                            ComboBoxTime2(i).Text = Short.Parse(config_TONE_2(i * 3 + 2))
                            ComboBoxInterval2(i).Text = Short.Parse(config_TONE_2(i * 3 + 3))
                        Next
                    ElseIf line.IndexOf("TONE_3,") >= 0 Then
                        config_TONE_3 = line.Split(",")
                        For i As Integer = 0 To 3
                            ComboBoxFrequency3(i).Text = Short.Parse(config_TONE_3(i * 3 + 1))
                            ComboBoxTime3(i).Text = Short.Parse(config_TONE_3(i * 3 + 2))
                            ComboBoxInterval3(i).Text = Short.Parse(config_TONE_3(i * 3 + 3))
                        Next
                    End If
                Next

            End If
        Next
        ' The file is read again and scanned only for the standalone keys. This pass sets the
        ' image path that the playlist step below tests.
        config_data = System.IO.File.ReadAllLines(config_path)
        For Each line As String In config_data
            If line.IndexOf("StandalonePath,") >= 0 Then
                config_Standalone_SoundROM = line.Split(",")
                TextBox_Standalone_SoundROM.Text = config_Standalone_SoundROM(1)
            ElseIf line.IndexOf("StandaloneSize,") >= 0 Then
                config_Standalone_SoundSize = line.Split(",")
                TextBox_Standalone_Size.Text = config_Standalone_SoundSize(1)
            ElseIf line.IndexOf("StandaloneDate,") >= 0 Then
                config_Standalone_Date = line.Split(",")
                TextBox_Standalone_Date.Text = config_Standalone_Date(1)
            End If
        Next
        ' An empty path skips the playlist step. Replace acts on every occurrence, so
        ' images/ROMImage_A.bin becomes images/PlayList_A.txt, and a folder name containing
        ' ROMImage or .bin is changed as well.
        If TextBox_Standalone_SoundROM.Text <> "" Then
            line_Sound_info = TextBox_Standalone_SoundROM.Text.Replace("ROMImage", "PlayList")
            line_Sound_info = line_Sound_info.Replace(".bin", ".txt")
            ' もしあれば、Themeの対応Playlistファイルを読み込む
            ReadPlaylist_Standalone(line_Sound_info)
        End If

    End Sub

End Class
