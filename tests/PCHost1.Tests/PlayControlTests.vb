''' <summary>STEP3 Sound Play Control on the Serial Interface and Preset Demo tabs.</summary>
Public Class PlayControlTests

    ''' <summary>Slot 1 browsed and saved with a volume of -3.0db, then chosen as the target.</summary>
    Private Shared Function SerialTarget() As Host
        Dim host As New Host()
        ' The volume set before the save is the one stored with slot 1. It is changed again
        ' afterwards, so choosing the target must bring back "- 3.0db", which J20 checks.
        host.SetText("ComboBox_Serial_Volume_CH0", "- 3.0db")
        ' MakeROM also writes PlayList_C1.txt beside the image, so slot 1 gets the Seq No lists
        ' 0x1/0x2/0x3 and 0x4/0x5 and the key code 0x1234ABCD that later tests expect.
        SerialTests.BrowseAndSave(host, 1, MakeROM(host.InRun("esper"), "ROMImage_C1.bin", 1000))
        host.SetText("ComboBox_Serial_Volume_CH0", "- 1.0db")
        host.SetText("ComboBox_PlayAddress", "SoundROM1")
        Return host
    End Function

    Private Shared Function PresetTab() As Host
        Dim host As New Host()
        ' Only the files are made here; nothing reaches the board until the preset Set SoundROM
        ' button is clicked, which is why tests can first check an empty board log.
        MakeROM(host.InRun("PresetDemo"), "ROMImage_C9.bin", 2000)
        host.Tab("Preset Demo")
        Return host
    End Function

    <Fact>
    Public Sub J20_Target_SoundROM_fills_settings_and_Seq_No_lists()
        Using host As Host = SerialTarget()
            Assert.Equal({"0x1", "0x2", "0x3"}, host.Find(Of ComboBox)("ComboBox_Serial_SeqNo_CH0").Items.Cast(Of String))
            Assert.Equal({"0x4", "0x5"}, host.Find(Of ComboBox)("ComboBox_Serial_SeqNo_CH1").Items.Cast(Of String))
            Assert.Equal("- 3.0db", host.Text("ComboBox_Serial_Volume_CH0"))
            ' Slot 2 was never saved, so picking it is refused with a message box.
            host.SetText("ComboBox_PlayAddress", "SoundROM2")
            Assert.Equal("No SoundROM", host.Boxes.Last())
        End Using
    End Sub

    <Fact>
    Public Sub J21_Set_SoundROM_sends_start_address_size_and_STEP1()
        Using host As New Host()
            ' A fresh run folder has no slot saved and no target chosen.
            host.Click("Button_Set_SoundROM")
            Assert.Equal("No SoundROM", host.Boxes.Last())
        End Using
        Using host As Host = SerialTarget()
            ' With Sound Mode "Other" the button asks for a DAC Mode and sends nothing, as the
            ' single log line below shows.
            host.SetText("ComboBox_SoundMode", "Other")
            host.Click("Button_Set_SoundROM")
            Assert.Equal("Please Set DAC Mode", host.Boxes.Last())
            host.SetText("ComboBox_SoundMode", "Speaker")
            host.Click("Button_Set_SoundROM")
            Assert.Equal({"set 0x00100000 1000 Speaker ""Speaker DAC"" """" """""}, host.BoardLog())
        End Using
    End Sub

    <Fact>
    Public Sub J22_Set_KEYCODE_sends_the_target_slots_code()
        Using host As New Host()
            host.Click("Button_Set_KEYCODE")
            Assert.Equal("No KEYCODE", host.Boxes.Last())
        End Using
        Using host As Host = SerialTarget()
            host.Click("Button_Set_KEYCODE")
            Assert.Equal({"keycode 0x1234ABCD"}, host.BoardLog())
        End Using
    End Sub

    <Fact>
    Public Sub J23_Play_Stop_Mute_after_Set_SoundROM()
        Using host As Host = SerialTarget()
            host.Click("button_Play_CH0")
            host.Click("button_Stop_CH0")
            host.Click("button_Mute_CH1")
            ' Skip(1) passes over the one box raised while SerialTarget ran; each of the three
            ' buttons is refused because Set SoundROM has not been clicked yet.
            Assert.Equal(Enumerable.Repeat("Please Set SoundROM", 3), host.Boxes.Skip(1))
            host.Click("Button_Set_SoundROM")
            host.Click("button_Play_CH0")
            Assert.Equal("Please Set Seq No", host.Boxes.Last())
            host.SetText("ComboBox_Serial_SeqNo_CH1", "0x5")
            host.SetText("ComboBox_Serial_Repeat_CH1", "Forever")
            host.Click("button_Play_CH1")
            host.Click("button_Stop_CH1")
            host.Click("button_Mute_CH0")
            Assert.Equal({"play s 1 0x5 255", "stop 1", "mute 0"}, host.BoardLog().Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub J24_Volume_Speed_Pitch_are_sent_once_set()
        Using host As Host = SerialTarget()
            host.SetText("ComboBox_Serial_Speed", "110%")
            ' A change made before Set SoundROM is not sent to the board at all.
            Assert.Empty(host.BoardLog())
            host.Click("Button_Set_SoundROM")
            host.SetText("ComboBox_Serial_Volume_CH1", "-12.0db")
            host.Click("Button_Up3db_CH1")
            host.Click("Button_Down3db_CH0")
            host.SetText("ComboBox_Serial_Speed", "90%")
            host.SetText("ComboBox_Serial_Pitch", "125%(High)")
            Assert.Equal({"volume 1 0x67", "volume 1 0x6D", "volume 0 0x78", "speed 90", "pitch 125"}, host.BoardLog().Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub J29_Preset_Set_SoundROM_reads_the_preset_ROM_and_sends_it()
        Using host As New Host()
            host.Tab("Preset Demo")
            host.Click("Button_Set_SoundROM_Preset")
            Assert.Equal("No SoundROM", host.Boxes.Last())
        End Using
        Using host As Host = PresetTab()
            host.Click("Button_Set_SoundROM_Preset")
            ' The preset ROM goes to address 0 with its own ROM_SIZE of 2000, and its playlist
            ' fills the preset Seq No lists.
            Assert.Equal({"set 0x00000000 2000 Speaker ""Speaker DAC"" """" """""}, host.BoardLog())
            Assert.Equal({"0x4", "0x5"}, host.Find(Of ComboBox)("ComboBox_Preset_Serial_SeqNo_CH1").Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub J30_Preset_KEYCODE_is_sent_after_preset_Set_SoundROM()
        Using host As Host = PresetTab()
            ' The ROM and playlist already exist, yet the key code is known only after preset Set
            ' SoundROM reads them.
            host.Click("Button_set_Preset_KEYCODE")
            Assert.Equal("No KEYCODE", host.Boxes.Last())
            host.Click("Button_Set_SoundROM_Preset")
            host.Click("Button_set_Preset_KEYCODE")
            Assert.Equal("keycode 0x1234ABCD", host.BoardLog().Last())
        End Using
    End Sub

    <Fact>
    Public Sub J31_Preset_Play_Stop_Mute()
        Using host As Host = PresetTab()
            host.Click("button_Preset_Play_CH1")
            Assert.Equal("Please Set SoundROM", host.Boxes.Last())
            host.Click("Button_Set_SoundROM_Preset")
            host.SetText("ComboBox_Preset_Serial_SeqNo_CH0", "0x3")
            host.Click("button_Preset_Play_CH0")
            host.Click("button_Preset_Stop_CH1")
            host.Click("button_Preset_Mute_CH1")
            ' No repeat was chosen, so play goes out with repeat 1.
            Assert.Equal({"play s 0 0x3 1", "stop 1", "mute 1"}, host.BoardLog().Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub J32_Preset_Volume_Speed_Pitch_are_sent_once_set()
        Using host As Host = PresetTab()
            ' 80% is set before Set SoundROM and is never sent; only the later 120% shows in the
            ' log.
            host.SetText("ComboBox_Preset_Serial_Pitch", "80%")
            Assert.Empty(host.BoardLog())
            host.Click("Button_Set_SoundROM_Preset")
            host.Click("Button_Preset_Down3db_CH0")
            host.SetText("ComboBox_Preset_Serial_Speed", "75%(Slow)")
            host.SetText("ComboBox_Preset_Serial_Pitch", "120%")
            Assert.Equal({"volume 0 0x7C", "speed 75", "pitch 120"}, host.BoardLog().Skip(1))
        End Using
    End Sub

End Class
