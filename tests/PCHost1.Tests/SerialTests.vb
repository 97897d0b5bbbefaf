''' <summary>The Serial Interface tab: slots browsed, saved, written and cleared; tone play.</summary>
Public Class SerialTests

    ''' <summary>Browses slot n to the ROM and saves it, answering the dialogs.</summary>
    Public Shared Sub BrowseAndSave(host As Host, n As Integer, rom As String)
        ' The ROM path is the answer given to the browse dialog; the save right after copies the
        ' slot into its Demo n folder, which later steps read back.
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
            ' Skip(&H100000) drops the first 1,048,576 bytes, which is slot 1's write address. The
            ' equality also means the flash file ends exactly where the ROM ends.
            Assert.Equal(File.ReadAllBytes(rom), flash.Skip(&H100000).ToArray())

            ' Not saved since: refused, nothing written.
            host.SetText("ComboBox_Serial_WriteAddress1", "0x00500000")
            host.Click("button_Serial_ExeWrite1")
            host.SetText("ComboBox_Serial_WriteAddress1", "0x00100000")
            host.SetText("TextBox_Serial_comment_add1", "changed")
            host.Click("button_Serial_ExeWrite1")
            host.SetText("TextBox_Serial_comment_add1", "")
            host.SetText("ComboBox_Product", "S1V3F352")
            host.Click("button_Serial_ExeWrite1")
            ' Skip(2) passes the two boxes raised before these edits, leaving only the three
            ' refusals.
            Assert.Equal(Enumerable.Repeat("Please Save before Execute", 3), host.Boxes.Skip(2))
            ' An empty slot.
            host.Click("button_Serial_ExeWrite2")
            Assert.Equal("No SoundROM", host.Boxes.Last())
            ' Only the first write reached the board.
            Assert.Single(host.BoardLog())
        End Using
    End Sub

    <Fact>
    Public Sub J5_Sound_Flash_sets_the_write_address_lists()
        Dim folder As String
        Using host As New Host()
            ' Only the folder is kept from the first host. The second host opens on it after
            ' config.ini is edited, so it starts with Embedded Flash.
            folder = host.Folder
        End Using
        Dim config As String = File.ReadAllText(Path.Combine(folder, "tools/config.ini"))
        File.WriteAllText(Path.Combine(folder, "tools/config.ini"), config.Replace("Serial_SoundFlash,External SPI-Flash", "Serial_SoundFlash,Embedded Flash"))
        Using host As New Host(folder)
            ' Embedded Flash leaves a single address for each slot, slot 3 included.
            Assert.Equal({"0x00000000"}, host.Find(Of ComboBox)("ComboBox_Serial_WriteAddress3").Items.Cast(Of String))
            host.SetText("ComboBox_SoundFlash", "External SPI-Flash")
            ' External SPI-Flash offers seven addresses, and the seventh (index 6) is 0x00600000.
            ' Switching back shrinks slot 1's list again.
            Assert.Equal(7, host.Find(Of ComboBox)("ComboBox_Serial_WriteAddress0").Items.Count)
            Assert.Equal("0x00600000", host.Find(Of ComboBox)("ComboBox_Serial_WriteAddress0").Items(6))
            host.SetText("ComboBox_SoundFlash", "Embedded Flash")
            Assert.Equal({"0x00000000"}, host.Find(Of ComboBox)("ComboBox_Serial_WriteAddress1").Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub J8_Browse_slot_checks_the_ROM_then_fills_the_slot()
        Using host As New Host()
            Dim esper As String = host.InRun("esper")
            ' The first two names fail the product check, the ROM made with &H12345678 is reported
            ' broken, and C5 lacks its playlist, in the order of the expected boxes.
            host.Click("button_Serial_Search_add0", MakeROM(esper, "ROMImage_X1.bin", 100))
            host.Click("button_Serial_Search_add0", MakeROM(esper, "a.bin", 100))
            host.Click("button_Serial_Search_add0", MakeROM(esper, "ROMImage_C2.bin", 100, &H12345678))
            File.Delete(Playlist(MakeROM(esper, "ROMImage_C5.bin", 100)))
            host.Click("button_Serial_Search_add0", host.InRun("esper/ROMImage_C5.bin"))
            host.SetText("ComboBox_SoundFlash", "Embedded Flash")
            ' &H10000 is 65,536 bytes, exactly 64 KiB, and it is still refused for S1V3F351, so
            ' the size must be strictly below the limit.
            host.Click("button_Serial_Search_add0", MakeROM(esper, "ROMImage_C3.bin", &H10000))
            host.SetText("ComboBox_Product", "S1V3F352")
            ' &H28000 is 163,840 bytes, exactly the 160 KiB named for S1V3F352, and it is refused
            ' as well.
            host.Click("button_Serial_Search_add0", MakeROM(esper, "ROMImage_C4.bin", &H28000))
            Assert.Equal({"Please check Product Setting on ESPER2, another project should be selected", "Please check Product Setting on ESPER2, another project should be selected",
                          "This bin file is breken", "No playlist on ESPER2 output!! " & vbCrLf & "  Please create ROM and specify again." & vbCrLf & "  Please check Product Select on ESPER2",
                          "Please set < 64KB SoundROM size for S1V3F351", "Please set < 160KB SoundROM size for S1V3F352"}, host.Boxes)
            Assert.Equal("", host.Text("TextBox_Serial_SoundROM0"))

            ' The same 65,536-byte C3 that was refused under S1V3F351 is accepted now that the
            ' product is S1V3F352.
            host.Click("button_Serial_Search_add0", host.InRun("esper/ROMImage_C3.bin"))
            Assert.Equal({host.InRun("esper/ROMImage_C3.bin"), "65536", Created(), "0x1234ABCD"},
                         {host.Text("TextBox_Serial_SoundROM0"), host.Text("TextBox_Serial_Size0"), host.Text("TextBox_Serial_Date0"), host.Text("TextBox_KEYCODE0")})
            Assert.Equal({"0x1", "0x2", "0x3"}, host.Find(Of ComboBox)("ComboBox_Serial_SeqNo_CH0").Items.Cast(Of String))
            Assert.Equal({"0x4", "0x5"}, host.Find(Of ComboBox)("ComboBox_Serial_SeqNo_CH1").Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub J8_Browse_of_a_saved_slot_restores_its_settings()
        Using host As New Host()
            ' Every value is set before the save so that it is stored with slot 3. The loop below
            ' then resets each box to its first entry.
            host.SetText("ComboBox_Serial_Volume_CH0", "-12.0db")
            host.SetText("ComboBox_Serial_Repeat_CH1", "Forever")
            host.SetText("ComboBox_Serial_Speed", "85%")
            host.SetText("ComboBox_Serial0_rep", "30")
            host.SetText("ComboBox_Serial_WriteAddress3", "0x00500000")
            host.SetText("TextBox_Serial_comment_add3", "slot three")
            BrowseAndSave(host, 3, MakeROM(host.InRun("esper"), "ROMImage_V1.bin", 500))
            For Each box As String In {"ComboBox_Serial_Volume_CH0", "ComboBox_Serial_Repeat_CH1", "ComboBox_Serial_Speed", "ComboBox_Serial0_rep", "ComboBox_Serial_WriteAddress3"}
                host.Find(Of ComboBox)(box).SelectedIndex = 0
            Next
            host.SetText("TextBox_Serial_comment_add3", "")

            ' Browsing the copy saved in Demo3 must bring back all six values, the comment
            ' included, and the CH1 sequence list.
            host.Click("button_Serial_Search_add3", host.InRun("Demo3/ROMImage_V1.bin"))
            Assert.Equal({"-12.0db", "Forever", "85%", "30", "0x00500000", "slot three"},
                         {host.Text("ComboBox_Serial_Volume_CH0"), host.Text("ComboBox_Serial_Repeat_CH1"), host.Text("ComboBox_Serial_Speed"),
                          host.Text("ComboBox_Serial0_rep"), host.Text("ComboBox_Serial_WriteAddress3"), host.Text("TextBox_Serial_comment_add3")})
            Assert.Equal({"0x4", "0x5"}, host.Find(Of ComboBox)("ComboBox_Serial_SeqNo_CH1").Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub J9_Save_slot_twice_then_restart_restores_it()
        Dim folder As String
        Using host As New Host()
            Dim rom As String = MakeROM(host.InRun("esper"), "ROMImage_C7.bin", 700)
            host.SetText("TextBox_Serial_comment_add2", "two")
            host.SetText("ComboBox_Serial0_Tone2", "3300")
            BrowseAndSave(host, 2, rom)
            ' A second save of the same slot repeats the message and must leave neither a
            ' temp_config.ini nor any extra file in Demo2.
            host.Click("button_Serial_Save_add2")
            Assert.Equal(Enumerable.Repeat("SoundROM is stored to Demo2 Folder", 2), host.Boxes)
            Assert.False(File.Exists(host.InRun("tools/temp_config.ini")))
            Assert.Equal({"PlayList_C7.txt", "ROMImage_C7.bin"}, Directory.GetFiles(host.InRun("Demo2")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
            ' The playlist copy records the slot's write address, here slot 2's 0x00200000 because
            ' no address was chosen.
            Assert.Contains("#WriteAddress2,0x00200000", File.ReadAllLines(host.InRun("Demo2/PlayList_C7.txt")))
            folder = host.Folder

            ' No playlist beside the ROM: refused.
            host.Click("button_Serial_Search_add1", rom)
            File.Delete(Playlist(rom))
            host.Click("button_Serial_Save_add1")
            Assert.StartsWith("No playlist on ESPER2 output!! ", host.Boxes.Last())
        End Using
        ' After the restart, slot 2 shows the path relative to the run folder, together with the
        ' comment and tone saved with it.
        Using host As New Host(folder)
            Assert.Equal({"Demo2/ROMImage_C7.bin", "700", Created(), "0x1234ABCD", "two", "3300"},
                         {host.Text("TextBox_Serial_SoundROM2"), host.Text("TextBox_Serial_Size2"), host.Text("TextBox_Serial_Date2"),
                          host.Text("TextBox_KEYCODE2"), host.Text("TextBox_Serial_comment_add2"), host.Text("ComboBox_Serial0_Tone2")})
        End Using
    End Sub

    <Fact>
    Public Sub J11_Clear_slot_asks_then_resets_it()
        Using host As New Host()
            ' The address chosen before the save is 0x00400000, yet clearing puts 0x00100000 back
            ' into config.ini.
            host.SetText("ComboBox_Serial_WriteAddress1", "0x00400000")
            BrowseAndSave(host, 1, MakeROM(host.InRun("esper"), "ROMImage_C1.bin", 1000))
            ' The second argument answers the confirmation, and Cancel must leave the slot as
            ' saved.
            host.Click("Button_Clear1", "Cancel")
            Assert.Equal("Demo1/ROMImage_C1.bin", host.Text("TextBox_Serial_SoundROM1"))
            host.Click("Button_Clear1", "OK")
            ' Skip(1) passes the save message, and both clicks asked the same question.
            Assert.Equal({"Really clear the current Demo1 setting?", "Really clear the current Demo1 setting?"}, host.Boxes.Skip(1))
            Assert.Equal({"", "", ""}, {host.Text("TextBox_Serial_SoundROM1"), host.Text("TextBox_KEYCODE1"), host.Text("TextBox_Serial_Date1")})
            ' Clearing also empties the Demo1 folder that the save filled.
            Assert.Empty(Directory.GetFiles(host.InRun("Demo1")))
            Dim config As String() = File.ReadAllLines(host.InRun("tools/config.ini"))
            Assert.Contains("SoundROMPath1,", config)
            Assert.Contains("SoundROMAddress1,0x00100000", config)
            Assert.Contains("SoundROMKeycode1,", config)
        End Using
    End Sub

    <Fact>
    Public Sub J12_Volume_Up_Down_step_one_entry_and_hold_at_the_ends()
        Using host As New Host()
            ' Each click moves one list entry despite the 3db in the name: two Up clicks on CH0
            ' end at - 0.5db, and one Down click on CH1 ends at - 1.5db.
            host.Click("Button_Up3db_CH0")
            host.Click("Button_Up3db_CH0")
            host.Click("Button_Down3db_CH1")
            Assert.Equal({"- 0.5db", "- 1.5db"}, {host.Text("ComboBox_Serial_Volume_CH0"), host.Text("ComboBox_Serial_Volume_CH1")})
            ' At the minimum entry, Down clicks have nowhere further to go and must leave the box
            ' unchanged.
            host.SetText("ComboBox_Serial_Volume_CH1", "-63.0db:Min")
            host.Click("Button_Down3db_CH1")
            host.Click("Button_Down3db_CH1")
            host.Click("Button_Up3db_CH1")
            Assert.Equal("-63.0db:Min", host.Text("ComboBox_Serial_Volume_CH1"))
        End Using
    End Sub

    <Fact>
    Public Sub J13_Tone_play_sends_the_four_rows_in_tens_of_ms_and_the_repeat()
        Using host As New Host()
            ' Time3 is the fourth row, so its 250 ms is sent as 25 while the other rows send 20
            ' and 10. Forever as the repeat is sent as the final 255.
            host.SetText("ComboBox_Serial0_Time3", "250")
            host.SetText("ComboBox_Serial0_rep", "Forever")
            host.Click("Button_PlayTone_Serial")
            Assert.Equal({"play t 1000 20 10 1500 20 10 2000 20 10 2500 25 10 255"}, host.BoardLog())
        End Using
    End Sub

End Class
