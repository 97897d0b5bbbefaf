''' <summary>
''' Checks a first start: tools/config.ini is written, and the form opens on Serial Interface with
''' S1V3F351, SPI, Speaker DAC, seven write addresses and the default slot and tone values, raising
''' no message box.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub J1_Start_makes_config_from_default_and_restores_it()
        Using host As New Host()
            Assert.True(File.Exists(host.InRun("tools/config.ini")))
            Assert.Equal("Serial Interface", host.Find(Of TabControl)("TabControl1").SelectedTab.Text)
            Assert.Equal("S1V3F351", host.Text("ComboBox_Product"))
            Assert.Equal("SPI", host.Text("ComboBox_HostIF"))
            Assert.Equal("Speaker DAC", host.Text("ComboBox_DACMode"))
            Assert.Equal("0x00300000", host.Text("ComboBox_Serial_WriteAddress3"))
            Assert.Equal(7, host.Find(Of ComboBox)("ComboBox_Serial_WriteAddress0").Items.Count)
            Assert.Equal("1500", host.Text("ComboBox_Serial0_Tone1"))
            Assert.Equal("659", host.Text("ComboBoxFrequency1_1"))
            Assert.Empty(host.Boxes)
        End Using
    End Sub

End Class
