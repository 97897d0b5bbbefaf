''' <summary>The Serial Interface tab: slots browsed, saved, written and cleared; tone play.</summary>
Public Class SerialTests

    ''' <summary>Browses slot n to the ROM and saves it, answering the dialogs.</summary>
    Public Shared Sub BrowseAndSave(host As Host, n As Integer, rom As String)
        host.Click("button_Serial_Search_add" & n, rom)
        host.Click("button_Serial_Save_add" & n)
    End Sub

    <Fact>
    Public Sub J10_Write_slot_puts_the_ROM_into_the_board_flash_at_its_address()
        Using host As New Host()
            Dim rom As String = MakeROM(host.InRun("esper"), "ROMImage_C1.bin", 1000)
            BrowseAndSave(host, 1, rom)
            Assert.Equal("SoundROM is stored to Demo1 Folder", host.Boxes.Last())

            host.Click("button_Serial_ExeWrite1")
            Assert.Equal({"write Demo1/ROMImage_C1.bin 0x00100000"}, host.BoardLog())
            Dim flash As Byte() = File.ReadAllBytes(host.InRun("tools/board_flash.bin"))
            Assert.Equal(File.ReadAllBytes(rom), flash.Skip(&H100000).ToArray())

            ' Not saved since: refused, nothing written.
            host.SetText("ComboBox_Product", "S1V3F352")
            host.Click("button_Serial_ExeWrite1")
            Assert.Equal("Please Save before Execute", host.Boxes.Last())
            ' An empty slot.
            host.Click("button_Serial_ExeWrite2")
            Assert.Equal("No SoundROM", host.Boxes.Last())
            Assert.Single(host.BoardLog())
        End Using
    End Sub

    <Fact>
    Public Sub J13_Tone_play_sends_the_four_rows_in_tens_of_ms_and_the_repeat()
        Using host As New Host()
            host.SetText("ComboBox_Serial0_Time3", "250")
            host.SetText("ComboBox_Serial0_rep", "Forever")
            host.Click("Button_PlayTone_Serial")
            Assert.Equal({"play t 1000 20 10 1500 20 10 2000 20 10 2500 25 10 255"}, host.BoardLog())
        End Using
    End Sub

End Class
