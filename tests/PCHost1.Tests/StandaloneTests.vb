''' <summary>The Standalone tab: browse, save, Create Parameter, clear, STEP5 and STEP6.</summary>
Public Class StandaloneTests

    ''' <summary>The Standalone tab with ROMImage_C2.bin (and its playlist) browsed.</summary>
    Public Shared Function Browsed(Optional host As Host = Nothing) As Host
        ' Passing an existing host browses again on that host, as the clear and write tests do
        ' after their first steps.
        If host Is Nothing Then host = New Host()
        host.Tab("Standalone")
        ' The ROM is browsed in place in esper, so the tab shows its full path until a save copies
        ' it into Standalone.
        host.Click("button_Standalone_Search", MakeROM(host.InRun("esper"), "ROMImage_C2.bin", 3000))
        Return host
    End Function

    Private Shared Function Config(host As Host) As String()
        ' The file is read anew on each call, so each assertion sees config.ini as it is at that
        ' moment.
        Return File.ReadAllLines(host.InRun("tools/config.ini"))
    End Function

    <Fact>
    Public Sub J14_Browse_fills_the_tab_from_the_playlist()
        Using host As Host = Browsed()
            Assert.Equal(host.InRun("esper/ROMImage_C2.bin"), host.Text("TextBox_Standalone_SoundROM"))
            Assert.Equal("3000", host.Text("TextBox_Standalone_Size"))
            Assert.Equal(Created(), host.Text("TextBox_Standalone_Date"))
            Assert.Equal("0x1234ABCD", host.Text("TextBox_KEYCODE_standalone"))
            ' Sequence, repeat and tone values come from the playlist made beside the ROM.
            Assert.Equal({"0x2", "0x4", "Stop"}, {host.Text("ComboBox_Standalone_SeqNo_CH0_1"), host.Text("ComboBox_Standalone_SeqNo_CH1_0"), host.Text("ComboBox_Standalone_SeqNo_CH1_2")})
            Assert.Equal({"3", "1"}, {host.Text("ComboBox_Standalone_Repeat_CH0_1"), host.Text("ComboBox_Standalone_Repeat_CH0_2")})
            Assert.Equal({"880", "200"}, {host.Text("ComboBoxFrequency1_3"), host.Text("ComboBoxTime1_3")})
            ' Not from Standalone/: not the file's volume, speed, pitch and volume diff.
            Assert.Equal({"- 0.5db", "115%", "110%", " 6db"}, {host.Text("ComboBox_Standalone_Volume_CH0_0"), host.Text("ComboBox_Standalone_Speed0"), host.Text("ComboBox_Standalone_Pitch0"), host.Text("ComboBox_DiffVolume")})

            ' A name shorter than "ROMImage_C" is refused; lines of two entries in Standalone/ fill two boxes.
            host.Click("button_Standalone_Search", MakeROM(host.InRun("esper"), "a.bin", 100))
            ' Only the short name's message is present, so the first browse raised no box.
            Assert.Equal({"Please check Product Setting on ESPER2, unsupported project should be selected"}, host.Boxes)
            Dim rom As String = MakeROM(host.InRun("Standalone"), "ROMImage_C8.bin", 100)
            ' The playlist is rewritten with two entries per line. 0x7C/0x78 are expected as -
            ' 1.5db and - 3.5db in CH0_0 and CH0_1, and 0x77 as - 4.0db in CH1_1; CH0_2 has no
            ' entry in the file.
            File.WriteAllLines(Playlist(rom), {"VOLUME_CH0,0x7C/0x78", "VOLUME_CH1,0x7E/0x77", "SPEED,110/95", "PITCH,105/95"})
            host.Click("button_Standalone_Search", rom)
            Assert.Equal({"- 1.5db", "- 3.5db", "- 6.0db", "- 4.0db", "95%", "85%", "105%", "90%"},
                         {"ComboBox_Standalone_Volume_CH0_0", "ComboBox_Standalone_Volume_CH0_1", "ComboBox_Standalone_Volume_CH0_2", "ComboBox_Standalone_Volume_CH1_1",
                          "ComboBox_Standalone_Speed1", "ComboBox_Standalone_Speed2", "ComboBox_Standalone_Pitch0", "ComboBox_Standalone_Pitch2"}.Select(Function(box) host.Text(box)))
        End Using
    End Sub

    <Fact>
    Public Sub J15_Save_twice_then_restart_restores_the_standalone_ROM()
        Dim folder As String
        Using host As Host = Browsed()
            ' These three changes come after the browse, so the save must write them into the
            ' Standalone copy of the playlist.
            host.SetText("ComboBox_Standalone_SeqNo_CH1_1", "Tone2")
            host.SetText("ComboBox_Standalone_Volume_CH1_2", "-24.0db")
            host.SetText("ComboBox_Standalone_Speed2", "80%")
            host.Click("button_Standalone_Save")
            ' Two saves raise no box and leave no temp_config.ini behind.
            host.Click("button_Standalone_Save")
            folder = host.Folder
            Assert.Empty(host.Boxes)
            Assert.False(File.Exists(host.InRun("tools/temp_config.ini")))
            ' Saving switches the path to the copy, relative to the run folder.
            Assert.Equal("Standalone/ROMImage_C2.bin", host.Text("TextBox_Standalone_SoundROM"))
            Dim saved As String() = File.ReadAllLines(host.InRun("Standalone/PlayList_C2.txt"))
            ' The Tone2 chosen for CH1_1 is stored as 0x82, the second of fifteen entries, while
            ' #org_PLAYLISTCH1 keeps the browsed 0x4/0x5.
            Assert.Contains("PLAY_LIST_CH1,0x4/0x82/0x0/0x0/0x0/0x0/0x0/0x0/0x0/0x0/0x0/0x0/0x0/0x0/0x0", saved)
            Assert.Contains("#org_PLAYLISTCH1,0x4/0x5", saved)
            Assert.Contains("TONE_1,440,10,5,880,10,5,440,10,5,880,20,0", saved)
            Assert.Contains("StandalonePath,Standalone/ROMImage_C2.bin", Config(host))
            ' Browsing the saved ROM (the dialog gives a full path) brings the saved values back.
            host.SetText("ComboBox_Standalone_Volume_CH1_2", "-12.0db")
            host.SetText("ComboBox_Standalone_Speed2", "100%")
            host.Click("button_Standalone_Search", host.InRun("Standalone/ROMImage_C2.bin"))
            Assert.Equal({"-24.0db", "80%"}, {host.Text("ComboBox_Standalone_Volume_CH1_2"), host.Text("ComboBox_Standalone_Speed2")})
        End Using
        ' The restart restores path, size and date at once. The sequence boxes are read after the
        ' tab is selected.
        Using host As New Host(folder)
            Assert.Equal({"Standalone/ROMImage_C2.bin", "3000", Created()}, {host.Text("TextBox_Standalone_SoundROM"), host.Text("TextBox_Standalone_Size"), host.Text("TextBox_Standalone_Date")})
            host.Tab("Standalone")
            Assert.Equal({"0x4", "Tone2"}, {host.Text("ComboBox_Standalone_SeqNo_CH1_0"), host.Text("ComboBox_Standalone_SeqNo_CH1_1")})
            ' From Standalone/, the playlist's volumes and speeds are read back.
            Assert.Equal({"-24.0db", "80%"}, {host.Text("ComboBox_Standalone_Volume_CH1_2"), host.Text("ComboBox_Standalone_Speed2")})
        End Using
    End Sub

    <Fact>
    Public Sub J16_Create_Parameter_writes_settings_and_ROM_and_reports_a_failed_run()
        Using host As Host = Browsed()
            ' Saving first makes the Standalone copies of the ROM and playlist that Create
            ' Parameter reads.
            host.Click("button_Standalone_Save")
            host.Click("button_CreateParameter")
            Dim parameter As Byte() = File.ReadAllBytes(host.InRun("Standalone/S1V3F351_ROMImage_C2.bin"))
            Dim rom As Byte() = File.ReadAllBytes(host.InRun("Standalone/ROMImage_C2.bin"))
            ' The parameter file is the settings text followed by the ROM bytes, so only its first
            ' Length minus 3000 bytes are decoded as text.
            Dim settings As String = Text.Encoding.ASCII.GetString(parameter, 0, parameter.Length - rom.Length)
            Assert.StartsWith("ROM_SIZE,3000" & vbCrLf, settings)
            Assert.Contains("OUTPUT,0" & vbCrLf, settings)
            ' No # line of the playlist, such as #org_PLAYLISTCH1, is carried into the settings.
            Assert.DoesNotContain("#", settings)
            Assert.Equal(rom, parameter.Skip(parameter.Length - rom.Length))
            Assert.Empty(host.Boxes)

            ' Without the saved playlist, Create Parameter stops with a message.
            File.Delete(host.InRun("Standalone/PlayList_C2.txt"))
            host.Click("button_CreateParameter")
            Assert.Equal({"Error, No Playlist,  Please try to select target SoundROM"}, host.Boxes)
        End Using
    End Sub

    <Fact>
    Public Sub J17_Clear_asks_then_empties_the_tab_config_and_folder()
        Dim folder As String
        Using host As Host = Browsed()
            ' Repeat CH1_0 is set to 5 and saved so that the clear visibly resets it to 1.
            host.SetText("ComboBox_Standalone_Repeat_CH1_0", "5")
            host.Click("button_Standalone_Save")
            host.Click("Standalone_clear", "Cancel")
            Assert.Equal("Standalone/ROMImage_C2.bin", host.Text("TextBox_Standalone_SoundROM"))
            ' OK resets the tab, empties Standalone and blanks StandalonePath and StandaloneDate
            ' in config.ini.
            host.Click("Standalone_clear", "OK")
            Assert.Equal({"", "", "Stop", "1"}, {host.Text("TextBox_Standalone_SoundROM"), host.Text("TextBox_Standalone_Date"), host.Text("ComboBox_Standalone_SeqNo_CH0_0"), host.Text("ComboBox_Standalone_Repeat_CH1_0")})
            Assert.Empty(Directory.GetFiles(host.InRun("Standalone")))
            Assert.Contains("StandalonePath,", Config(host))
            Assert.Contains("StandaloneDate,", Config(host))
            ' Saved again after the clear, the date is kept again.
            Browsed(host)
            host.Click("button_Standalone_Save")
            folder = host.Folder
        End Using
        Using host As New Host(folder)
            Assert.Equal(Created(), host.Text("TextBox_Standalone_Date"))
        End Using
    End Sub

    <Fact>
    Public Sub J25_Write_Parameter_needs_STEP4_first()
        Using host As Host = Browsed()
            host.Click("button_Standalone_Save")
            ' The ROM is saved, but no parameter file exists yet.
            host.Click("button_Standalone_ExeWriteParameter")
            Assert.Equal("Error, No Parameter,  Please Create Parameter (STEP4) first", host.Boxes.Last())
            host.Click("button_CreateParameter")
            ' After Create Parameter, the file's bytes reach board_param.bin unchanged.
            host.Click("button_Standalone_ExeWriteParameter")
            Assert.Equal({"param Standalone/S1V3F351_ROMImage_C2.bin"}, host.BoardLog())
            Assert.Equal(File.ReadAllBytes(host.InRun("Standalone/S1V3F351_ROMImage_C2.bin")), File.ReadAllBytes(host.InRun("tools/board_param.bin")))
        End Using
    End Sub

    <Fact>
    Public Sub J26_Write_SoundROM_writes_the_standalone_ROM_at_its_start_address()
        Using host As New Host()
            host.Tab("Standalone")
            host.Click("button_Standalone_ExeWrite")
            Assert.Equal("No SoundROM", host.Boxes.Last())
            Browsed(host)
            ' Still unsaved, the write uses the esper path as browsed and puts the ROM at
            ' 0x00000000, filling the flash file exactly.
            host.Click("button_Standalone_ExeWrite")
            Assert.Equal({"write " & host.InRun("esper/ROMImage_C2.bin") & " 0x00000000"}, host.BoardLog())
            Assert.Equal(File.ReadAllBytes(host.InRun("esper/ROMImage_C2.bin")), File.ReadAllBytes(host.InRun("tools/board_flash.bin")))
        End Using
    End Sub

    <Fact>
    Public Sub J18_Tone_Generator_frequency_takes_digits_in_31_to_16000()
        Using host As New Host()
            host.Tab("Standalone")
            Dim box As ComboBox = host.Find(Of ComboBox)("ComboBoxFrequency2_1")
            ' OnKeyPress and OnLostFocus are protected on Control, so they are called through
            ' reflection to act as typing in the box and leaving it.
            Dim protectedMethod = Function(name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim letter As New KeyPressEventArgs("a"c), digit As New KeyPressEventArgs("7"c)
            protectedMethod("OnKeyPress").Invoke(box, {letter})
            protectedMethod("OnKeyPress").Invoke(box, {digit})
            ' The letter is marked handled and so dropped, while the digit passes.
            Assert.Equal({True, False}, {letter.Handled, digit.Handled})

            ' 16001 is one above the upper bound: leaving the box raises the message and turns it
            ' OrangeRed. 31, the lower bound, restores the window color without a new message.
            box.Text = "16001"
            protectedMethod("OnLostFocus").Invoke(box, {EventArgs.Empty})
            Assert.Equal({"Tone Frequency must be 31 to 16000Hz)"}, host.Boxes)
            Assert.Equal(Color.OrangeRed, box.BackColor)
            box.Text = "31"
            protectedMethod("OnLostFocus").Invoke(box, {EventArgs.Empty})
            Assert.Equal(SystemColors.Window, box.BackColor)
            Assert.Single(host.Boxes)
        End Using
    End Sub

End Class
