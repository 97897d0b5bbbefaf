''' <summary>STEP1 Product Setting and the tabs.</summary>
Public Class SettingTests

    <Fact>
    Public Sub J2_S1V3F352_disables_the_pitch_boxes()
        Using host As New Host()
            ' S1V3F352 disables the pitch boxes on all three tabs, and S1V3F351 enables them
            ' again.
            host.SetText("ComboBox_Product", "S1V3F352")
            Assert.False(host.Find(Of ComboBox)("ComboBox_Serial_Pitch").Enabled)
            Assert.False(host.Find(Of ComboBox)("ComboBox_Preset_Serial_Pitch").Enabled)
            Assert.False(host.Find(Of ComboBox)("ComboBox_Standalone_Pitch0").Enabled)
            host.SetText("ComboBox_Product", "S1V3F351")
            Assert.True(host.Find(Of ComboBox)("ComboBox_Serial_Pitch").Enabled)
            Assert.True(host.Find(Of ComboBox)("ComboBox_Standalone_Pitch0").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub J3_UART_is_refused_and_set_back_to_SPI()
        Using host As New Host()
            ' UART raises one message, and the box is set back to SPI.
            host.SetText("ComboBox_HostIF", "UART")
            Assert.Equal({"This evaluation environment supports only SPI(S1V3F35x supports UART/I2C though)"}, host.Boxes)
            Assert.Equal("SPI", host.Text("ComboBox_HostIF"))
        End Using
    End Sub

    <Fact>
    Public Sub J4_Sound_Mode_sets_the_DAC_Mode_list()
        Using host As New Host()
            Dim dac As ComboBox = host.Find(Of ComboBox)("ComboBox_DACMode")
            ' ElectroMagneticBuzzer narrows the DAC list to Buzzer DAC, shows BuzzerOutput in the
            ' normal text color and disables the piezo power choice.
            host.SetText("ComboBox_SoundMode", "ElectroMagneticBuzzer")
            Assert.Equal({"Buzzer DAC"}, dac.Items.Cast(Of String))
            Assert.Equal(SystemColors.WindowText, host.Find(Of ComboBox)("ComboBox_BuzzerOutput").ForeColor)
            Assert.False(host.Find(Of ComboBox)("ComboBox_PiezoPowerSupply").Enabled)
            ' PiezoBuzzer keeps Buzzer DAC selected and enables the piezo power choice.
            host.SetText("ComboBox_SoundMode", "PiezoBuzzer")
            Assert.Equal("Buzzer DAC", dac.Text)
            Assert.True(host.Find(Of ComboBox)("ComboBox_PiezoPowerSupply").Enabled)
            ' Other offers all three DACs, while Speaker narrows the list to Speaker DAC and greys
            ' BuzzerOutput.
            host.SetText("ComboBox_SoundMode", "Other")
            Assert.Equal({"Speaker DAC", "Buzzer DAC", "Fully Defferential DAC"}, dac.Items.Cast(Of String))
            host.SetText("ComboBox_SoundMode", "Speaker")
            Assert.Equal({"Speaker DAC"}, dac.Items.Cast(Of String))
            Assert.Equal(Color.Gray, host.Find(Of ComboBox)("ComboBox_BuzzerOutput").ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub J6_Board_setting_warns_of_a_missing_choice_else_opens_the_fitting_board()
        Using host As New Host()
            ' With the start settings the message names SPI Speaker, and an electromagnetic buzzer
            ' with no output chosen only gets a warning.
            host.Click("button_BoardSetting")
            host.SetText("ComboBox_SoundMode", "ElectroMagneticBuzzer")
            host.Click("button_BoardSetting")
            host.SetText("ComboBox_BuzzerOutput", "4pin")
            host.Click("button_BoardSetting")
            ' On the Standalone tab the message begins with Standalone, the value ComboBox_HostIF
            ' shows there, instead of SPI.
            host.Tab("Standalone")
            host.SetText("ComboBox_SoundMode", "PiezoBuzzer")
            host.SetText("ComboBox_PiezoPowerSupply", "External")
            host.Click("button_BoardSetting")
            Assert.Equal({"SPI Speaker", "Please Set Buzzer OutPut(2pin/4pin)", "SPI ElectroMagnetic Buzzer 4pin output ", "Standalone Piezo External Power Supply"}, host.Boxes)
        End Using
    End Sub

    <Fact>
    Public Sub J7_Tabs_read_their_settings_and_draw_the_selected_header_navy()
        Using host As New Host()
            Dim config As String = File.ReadAllText(host.InRun("tools/config.ini"))
            ' The comments are edited in config.ini before any tab switch, so each tab's text must
            ' come from the file when that tab is selected.
            File.WriteAllText(host.InRun("tools/config.ini"), config.Replace("Standalone_Comment,", "Standalone_Comment,alone").Replace("Serial_Comment,", "Serial_Comment,serial"))
            host.Tab("Standalone")
            Assert.Equal({"Standalone", "alone"}, {host.Text("ComboBox_HostIF"), host.Text("TextBox_Comment")})
            ' Preset Demo forces External SPI-Flash and locks the box, and Serial Interface
            ' unlocks it again.
            host.Tab("Preset Demo")
            Assert.Equal("External SPI-Flash", host.Text("ComboBox_SoundFlash"))
            Assert.False(host.Find(Of ComboBox)("ComboBox_SoundFlash").Enabled)
            host.Tab("Serial Interface")
            Assert.Equal({"SPI", "serial"}, {host.Text("ComboBox_HostIF"), host.Text("TextBox_Comment")})
            Assert.True(host.Find(Of ComboBox)("ComboBox_SoundFlash").Enabled)

            Dim tabs As TabControl = host.Find(Of TabControl)("TabControl1")
            ' The tab control is drawn to a bitmap, and a pixel 3 px inside each header is read.
            ' Tab 0, Serial Interface, was selected last and must be navy; tab 1 must be the plain
            ' control color.
            Using picture As New Bitmap(tabs.Width, tabs.Height)
                tabs.DrawToBitmap(picture, New Rectangle(0, 0, tabs.Width, tabs.Height))
                Dim header As Rectangle = tabs.GetTabRect(0)
                Assert.Equal(Color.Navy.ToArgb(), picture.GetPixel(header.X + 3, header.Y + 3).ToArgb())
                header = tabs.GetTabRect(1)
                Assert.Equal(SystemColors.Control.ToArgb(), picture.GetPixel(header.X + 3, header.Y + 3).ToArgb())
            End Using
        End Using
    End Sub

End Class
