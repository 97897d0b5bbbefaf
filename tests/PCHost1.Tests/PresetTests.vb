''' <summary>The Preset Demo tab: STEP2 and the preset volume buttons.</summary>
Public Class PresetTests

    <Fact>
    Public Sub J27_Update_Preset_Demo_saves_STEP1_and_writes_the_preset_ROM_at_0()
        ' Before any ROM is in PresetDemo, Update gives No SoundROM. MakeROM then places
        ' ROMImage_S5.bin there for the second click.
        Using host As New Host()
            host.Tab("Preset Demo")
            host.Click("button_Update_PresetDemo")
            Assert.Equal("No SoundROM", host.Boxes.Last())
            Dim rom As String = MakeROM(host.InRun("PresetDemo"), "ROMImage_S5.bin", 1500)
            host.SetText("ComboBox_SoundMode", "PiezoBuzzer")
            host.SetText("ComboBox_PiezoPowerSupply", "External")
            host.Click("button_Update_PresetDemo")
            ' The preset ROM goes to address 0x00000000. BoardLog holds only this write, so the
            ' first click reached no board.
            Assert.Equal({"write PresetDemo/ROMImage_S5.bin 0x00000000"}, host.BoardLog())
            Assert.Equal(File.ReadAllBytes(rom), File.ReadAllBytes(host.InRun("tools/board_flash.bin")))
            ' The playlist records STEP1 as it stands at the click: the two sound choices set
            ' above, and an empty BuzzerOutput because none was chosen.
            Assert.Equal({"#Product,S1V3F351", "#HostInterface,SPI", "#SoundFlash,External SPI-Flash", "#SoundMode,PiezoBuzzer", "#DACMode,Buzzer DAC", "#BuzzerOutput,", "#BuzzerPower,External"},
                         File.ReadAllLines(host.InRun("PresetDemo/preset_playlist.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub J28_Preset_Standalone_Parameter_writes_the_preset_parameter()
        Using host As New Host()
            MakeROM(host.InRun("PresetDemo"), "ROMImage_S5.bin", 1500)
            host.Tab("Preset Demo")
            host.Click("button_Set_SpeakerStandalone")
            ' The ROM exists, but no S1V3F351_ parameter file does, so the button refuses.
            Assert.Equal("Error, No Parameter,  Please Create Parameter (STEP4) first", host.Boxes.Last())
            File.WriteAllText(host.InRun("PresetDemo/S1V3F351_ROMImage_S5.bin"), "parameter")
            host.Click("button_Set_SpeakerStandalone")
            Assert.Equal({"param PresetDemo/S1V3F351_ROMImage_S5.bin"}, host.BoardLog())
            ' The parameter file's content reaches board_param.bin unchanged.
            Assert.Equal("parameter", File.ReadAllText(host.InRun("tools/board_param.bin")))
        End Using
    End Sub

    <Fact>
    Public Sub J19_Preset_volume_buttons_step_the_preset_boxes()
        Using host As New Host()
            host.Tab("Preset Demo")
            host.Click("Button_Preset_Up3db_CH0")
            host.Click("Button_Preset_Up3db_CH0")
            ' Each click moves one list entry despite the 3db in the names: the later Down on CH0
            ' takes - 0.5db to - 1.0db.
            host.Click("Button_Preset_Down3db_CH1")
            Assert.Equal({"- 0.5db", "- 1.5db"}, {host.Text("ComboBox_Preset_Serial_Volume_CH0"), host.Text("ComboBox_Preset_Serial_Volume_CH1")})
            host.SetText("ComboBox_Preset_Serial_Volume_CH1", "No Sound")
            ' From No Sound, a Down click leaves the box as it is.
            host.Click("Button_Preset_Down3db_CH1")
            host.Click("Button_Preset_Down3db_CH0")
            Assert.Equal({"- 1.0db", "No Sound"}, {host.Text("ComboBox_Preset_Serial_Volume_CH0"), host.Text("ComboBox_Preset_Serial_Volume_CH1")})
        End Using
    End Sub

End Class
