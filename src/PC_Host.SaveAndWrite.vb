' Saves the form's settings to disk and passes ROM, parameter and preset files on to the write
' routines. The config and playlist saves share one pattern: read every line of the source file,
' replace each line whose key the code knows with a value from the form, copy other lines through,
' write the result to a temp file, then swap the temp file into place. The standalone save is two
' steps in a fixed order. Standalone_Save rewrites the playlist, copies the ROM into Standalone
' and sets the two playlist_number_*_org fields. Only then does Save_to_Tool_Standalone write
' those fields and the new ROM path into tools/config.ini. The button handlers check that their
' input exists, then call Write_SoundROM, Write_Parameter, ExeWriteSoundROM or an external tool in
' the tools folder.
Imports System.IO

Partial Public Class PC_Host
    Inherits Form

    ''' <summary>
    ''' Updates only the Serial_* keys and the keys of one ROM slot in tools/config.ini. Keys
    ''' missing from the file are not added, because only existing lines are rewritten. SoundROM_Num
    ''' is appended to the key names and also indexes the slot control arrays, so for "2" a line
    ''' containing SoundROMPath2 becomes "SoundROMPath2," plus TextBox_Serial_SoundROM(2).Text.
    ''' </summary>
    Private Sub Save_to_Tool_Serial(ByVal SoundROM_Num As String)
        Dim config_filename As String = "tools/config.ini"
        Dim config_filename_temp As String = "tools/temp_config.ini"
        ' Removes a temp file left by an earlier run before a new one is written.
        If File.Exists(config_filename_temp) Then
            System.IO.File.Delete(config_filename_temp)
        End If
        Using writer As New System.IO.StreamWriter(config_filename_temp, False)

            ' ReadAllLines throws if tools/config.ini is missing; by then the writer above has
            ' already created the temp file.
            Dim config_account() As String = System.IO.File.ReadAllLines(config_filename)
            For Each line In config_account
                ' Keys are found with IndexOf anywhere in the line, and the first branch that
                ' matches wins, so each line is rewritten at most once. The whole line becomes the
                ' key plus the control text, and whatever followed the key is dropped.
                If line.IndexOf("Serial_Product,") >= 0 Then
                    writer.WriteLine("Serial_Product," & ComboBox_Product.Text)

                ElseIf line.IndexOf("Serial_HostInterface,") >= 0 Then
                    writer.WriteLine("Serial_HostInterface," & ComboBox_HostIF.Text)

                ElseIf line.IndexOf("Serial_SoundFlash,") >= 0 Then
                    writer.WriteLine("Serial_SoundFlash," & ComboBox_SoundFlash.Text)

                ElseIf line.IndexOf("Serial_SoundMode,") >= 0 Then
                    writer.WriteLine("Serial_SoundMode," & ComboBox_SoundMode.Text)

                ElseIf line.IndexOf("Serial_DACMode,") >= 0 Then
                    writer.WriteLine("Serial_DACMode," & ComboBox_DACMode.Text)

                ElseIf line.IndexOf("Serial_BuzzerOutput,") >= 0 Then
                    writer.WriteLine("Serial_BuzzerOutput," & ComboBox_BuzzerOutput.Text)

                ElseIf line.IndexOf("Serial_BuzzerPower,") >= 0 Then
                    writer.WriteLine("Serial_BuzzerPower," & ComboBox_PiezoPowerSupply.Text)

                ElseIf line.IndexOf("Serial_Comment,") >= 0 Then
                    writer.WriteLine("Serial_Comment," & TextBox_Comment.Text)

                ElseIf line.IndexOf("SoundROMPath" & SoundROM_Num) >= 0 Then
                    writer.WriteLine("SoundROMPath" & SoundROM_Num & "," & TextBox_Serial_SoundROM(SoundROM_Num).Text)
                ElseIf line.IndexOf("SoundROMAddress" & SoundROM_Num) >= 0 Then
                    writer.WriteLine("SoundROMAddress" & SoundROM_Num & "," & ComboBox_Serial_WriteAddress(SoundROM_Num).Text)
                ElseIf line.IndexOf("SoundROMSize" & SoundROM_Num) >= 0 Then
                    writer.WriteLine("SoundROMSize" & SoundROM_Num & "," & TextBox_Serial_Size(SoundROM_Num).Text)
                ElseIf line.IndexOf("SoundROMDate" & SoundROM_Num) >= 0 Then
                    writer.WriteLine("SoundROMDate" & SoundROM_Num & "," & TextBox_Serial_Date(SoundROM_Num).Text)

                ElseIf line.IndexOf("SoundROMComment" & SoundROM_Num) >= 0 Then
                    writer.WriteLine("SoundROMComment" & SoundROM_Num & "," & TextBox_comment_add(SoundROM_Num).Text)

                ElseIf line.IndexOf("SoundROMKeycode" & SoundROM_Num) >= 0 Then
                    writer.WriteLine("SoundROMKeycode" & SoundROM_Num & "," & TextBox_KEYCODE(SoundROM_Num).Text)

                Else
                    ' Lines of other slots, Standalone_* keys and unknown lines are copied
                    ' unchanged and keep their order.
                    writer.WriteLine(line)
                End If
            Next
        End Using

        ' The swap runs only if the config still exists: delete it, copy the temp file over, then
        ' delete the temp file. If the process stops between the delete and the copy, only the
        ' temp file holds the new settings.
        If File.Exists(config_filename) Then
            System.IO.File.Delete(config_filename)
            System.IO.File.Copy(config_filename_temp, config_filename)
            System.IO.File.Delete(config_filename_temp)
        End If
    End Sub

    Private Sub button_Standalone_Save_Click(sender As Object, e As EventArgs) Handles button_Standalone_Save.Click
        ' Saving and recording are split, so a refused save leaves tools/config.ini untouched.
        If Standalone_Save() = False Then
            Exit Sub
        End If
        ' This must run after a save that went through. Standalone_Save sets
        ' playlist_number_ch0_org and playlist_number_ch1_org, and points TextBox_Standalone_SoundROM
        ' at the Standalone copy that is stored here as StandalonePath.
        Call Save_to_Tool_Standalone()
    End Sub

    ''' <summary>
    ''' Rewrites the playlist of the ROM named in TextBox_Standalone_SoundROM with the current
    ''' standalone settings. The result and a copy of the ROM go into the Standalone folder.
    ''' Returns False when the save is refused.
    ''' </summary>
    Private Function Standalone_Save() As Boolean
        ' The playlist path comes from the ROM path by text replacement over the whole path; for
        ' example, Out/ROMImage_A.bin gives Out/PlayList_A.txt. t_ROMname and t_playlistname are
        ' the same names without the folder (ROMImage_A.bin and PlayList_A.txt) and are used to
        ' build paths inside Standalone.
        Dim ROMname As String = String.Empty
        ROMname = TextBox_Standalone_SoundROM.Text
        Dim playlistname As String = String.Empty
        playlistname = ROMname.Replace("ROMImage", "PlayList")
        playlistname = playlistname.Replace(".bin", ".txt")

        Dim t_ROMname As String = String.Empty
        t_ROMname = Path.GetFileName(ROMname)

        Dim t_playlistname As String = String.Empty
        t_playlistname = t_ROMname.Replace("ROMImage", "PlayList")
        t_playlistname = t_playlistname.Replace(".bin", ".txt")

        ' TOPEmpty_Check runs before any file is touched; a result of 1 refuses the save, and this
        ' method writes nothing.
        If TOPEmpty_Check() = 1 Then
            Return False
        End If

        ' If no playlist sits beside the ROM, nothing is copied or written and the Else branch
        ' reports the error.
        If File.Exists(playlistname) = True Then
            ' The ROM is copied into Standalone only when no file of that name is there yet, so an
            ' existing copy is kept as it is. After the first save the text box points into
            ' Standalone, and this check also keeps the copy from being copied onto itself.
            If File.Exists("Standalone/" & t_ROMname) = False Then
                File.Copy(ROMname, "Standalone/" & t_ROMname, True)
            End If

            ' "0" means no playlist line was seen. The writes at the end of this method and in
            ' Save_to_Tool_Standalone skip a field that still holds "0".
            playlist_number_ch0_org = "0"
            playlist_number_ch1_org = "0"

            Dim LineTemp As String = String.Empty
            ' The new playlist is built in a temp file and copied over the Standalone playlist
            ' only after the writer has closed.
            Dim t_filename As String = "Standalone" & "/temp_playlist.txt"

            Using writer As New StreamWriter(t_filename, False)
                ' The source is the playlist beside the ROM. After the first save that is the
                ' Standalone playlist this method wrote, so later saves rewrite their own output.
                Dim config_account() As String = File.ReadAllLines(playlistname)
                For Each line In config_account
                    ' Each playlist line is replaced by the 15 sequence combo boxes of its
                    ' channel, each converted by Set_TONE_name2value and joined with "/".
                    If line.IndexOf("PLAY_LIST_CH0,") >= 0 Then
                        ' set PlayList
                        LineTemp = "PLAY_LIST_CH0," _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_0.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_1.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_2.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_3.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_4.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_5.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_6.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_7.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_8.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_9.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_10.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_11.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_12.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_13.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH0_14.Text)

                        writer.WriteLine(LineTemp)
                        ' When the line starts with the key, Substring(13) begins at the comma. So
                        ' PLAY_LIST_CH0,1/2/3 is remembered as #org_PLAYLISTCH0,1/2/3, the
                        ' playlist as it stood before this save.
                        playlist_number_ch0_org = "#org_PLAYLISTCH0" & line.Substring(13)

                    ElseIf line.IndexOf("PLAY_LIST_CH1,") >= 0 Then

                        ' set PlayList
                        LineTemp = "PLAY_LIST_CH1," _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_0.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_1.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_2.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_3.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_4.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_5.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_6.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_7.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_8.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_9.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_10.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_11.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_12.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_13.Text) & "/" _
                            & Set_TONE_name2value(ComboBox_Standalone_SeqNo_CH1_14.Text)

                        writer.WriteLine(LineTemp)
                        ' Same record for channel 1; the key has the same length, so Substring(13)
                        ' again begins at the comma.
                        playlist_number_ch1_org = "#org_PLAYLISTCH1" & line.Substring(13)
                    ElseIf line.IndexOf("ROM_ADRS,") >= 0 Then
                        ' Matching on "ROM_ADRS," guarantees at least two fields after Split. Only
                        ' the first two fields are kept, and ",1" is appended when
                        ' SoundFlash_list(1) is selected. So ROM_ADRS,X becomes ROM_ADRS,X,1, and
                        ' repeated saves do not add extra fields.
                        Dim Line1() As String = line.Split(","c)
                        If ComboBox_SoundFlash.Text = SoundFlash_list(1) Then
                            LineTemp = Line1(0) & "," & Line1(1) & "," & "1"
                        Else
                            LineTemp = Line1(0) & "," & Line1(1)
                        End If
                        writer.WriteLine(LineTemp)
                    ElseIf line.IndexOf("VOLUME_CH0,") >= 0 Then
                        ' Volume, speed and pitch each take the three entries of their control
                        ' array, converted by their own Set_* function and joined with "/".
                        writer.WriteLine("VOLUME_CH0," _
                                         & Set_VOLUME_db2value(ComboBox_Standalone_Volume_CH0(0).Text) & "/" _
                                         & Set_VOLUME_db2value(ComboBox_Standalone_Volume_CH0(1).Text) & "/" _
                                         & Set_VOLUME_db2value(ComboBox_Standalone_Volume_CH0(2).Text))
                    ElseIf line.IndexOf("VOLUME_CH1,") >= 0 Then
                        writer.WriteLine("VOLUME_CH1," _
                                         & Set_VOLUME_db2value(ComboBox_Standalone_Volume_CH1(0).Text) & "/" _
                                         & Set_VOLUME_db2value(ComboBox_Standalone_Volume_CH1(1).Text) & "/" _
                                         & Set_VOLUME_db2value(ComboBox_Standalone_Volume_CH1(2).Text))
                    ElseIf line.IndexOf("SPEED,") >= 0 Then
                        writer.WriteLine("SPEED," _
                                         & Set_SPEED_percent2value(ComboBox_Standalone_Speed(0).Text) & "/" _
                                         & Set_SPEED_percent2value(ComboBox_Standalone_Speed(1).Text) & "/" _
                                         & Set_SPEED_percent2value(ComboBox_Standalone_Speed(2).Text))
                    ElseIf line.IndexOf("PITCH,") >= 0 Then
                        writer.WriteLine("PITCH," _
                                         & Set_PITCH_percent2value(ComboBox_Standalone_Pitch(0).Text) & "/" _
                                         & Set_PITCH_percent2value(ComboBox_Standalone_Pitch(1).Text) & "/" _
                                         & Set_PITCH_percent2value(ComboBox_Standalone_Pitch(2).Text))

                    ElseIf line.IndexOf("VOLUME_DIFF,") >= 0 Then
                        ' The differential volume is one value from a single combo box, not a
                        ' list.
                        writer.WriteLine("VOLUME_DIFF," _
                                         & Set_DIFFVOLUME_db2value(ComboBox_DiffVolume.Text))

                    ElseIf line.IndexOf("REPEAT_CH0,") >= 0 Then

                        ' Repeat counts for all 15 playlist steps of channel 0, in the same order
                        ' as the PLAY_LIST_CH0 entries.
                        LineTemp = Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_0.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_1.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_2.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_3.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_4.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_5.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_6.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_7.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_8.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_9.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_10.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_11.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_12.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_13.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH0_14.Text)

                        writer.WriteLine("REPEAT_CH0," & LineTemp)

                    ElseIf line.IndexOf("REPEAT_CH1,") >= 0 Then

                        ' Channel 1 repeat counts, built the same way as channel 0.
                        LineTemp = Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_0.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_1.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_2.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_3.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_4.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_5.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_6.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_7.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_8.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_9.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_10.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_11.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_12.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_13.Text) & "/" _
                            & Set_REPEAT_times2value(ComboBox_Standalone_Repeat_CH1_14.Text)

                        writer.WriteLine("REPEAT_CH1," & LineTemp)

                    ElseIf line.IndexOf("#org_PLAYLISTCH0") >= 0 Then
                        ' An #org line already in the file overrides the value taken from
                        ' PLAY_LIST_CH0 above. The rewritten playlist keeps the PLAY_LIST lines in
                        ' their old place and appends the #org lines after them, so on a later
                        ' save the #org line is read last and the playlist from the first save
                        ' survives.
                        playlist_number_ch0_org = line
                    ElseIf line.IndexOf("#org_PLAYLISTCH1") >= 0 Then
                        playlist_number_ch1_org = line

                    ElseIf (line.IndexOf("#Product,") >= 0) Then
                    ElseIf (line.IndexOf("#HostInterface,") >= 0) Then
                    ElseIf (line.IndexOf("#SoundMode,") >= 0) Then
                    ElseIf (line.IndexOf("#SoundFlash,") >= 0) Then
                    ElseIf (line.IndexOf("#DACMode,") >= 0) Then
                    ElseIf (line.IndexOf("#Serial_Comment,") >= 0) Then


                    ElseIf (line.IndexOf("TONE_1,") >= 0) Then
                    ElseIf (line.IndexOf("TONE_2,") >= 0) Then
                    ElseIf (line.IndexOf("TONE_3,") >= 0) Then

                    ElseIf (line.IndexOf("#Standalone_Comment,") >= 0) Then
                    ElseIf (line.IndexOf("#Standalone_ROMComment,") >= 0) Then
                    ElseIf (line.IndexOf("#TextBox_SoundROM1,") >= 0) Then
                    ElseIf (line.IndexOf("#TextBox_SoundROM2,") >= 0) Then
                    ElseIf (line.IndexOf("#TextBox_SoundROM3,") >= 0) Then
                    ElseIf (line.IndexOf("#TextBox_SoundROM4,") >= 0) Then
                    ElseIf (line.IndexOf("#WriteAddress1,") >= 0) Then
                    ElseIf (line.IndexOf("#WriteAddress2,") >= 0) Then
                    ElseIf (line.IndexOf("#WriteAddress3,") >= 0) Then
                    ElseIf (line.IndexOf("#WriteAddress4,") >= 0) Then
                    ElseIf (line.IndexOf("#CommentAdd1,") >= 0) Then
                    ElseIf (line.IndexOf("#CommentAdd2,") >= 0) Then
                    ElseIf (line.IndexOf("#CommentAdd3,") >= 0) Then
                    ElseIf (line.IndexOf("#CommentAdd4,") >= 0) Then
                    ElseIf (line.IndexOf("#SerialVolCH1,") >= 0) Then
                    ElseIf (line.IndexOf("#SerialPitch,") >= 0) Then
                    ElseIf (line.IndexOf("#SerialVolCH1,") >= 0) Then
                    ElseIf (line.IndexOf("#SerialRepeatCH0,") >= 0) Then
                    ElseIf (line.IndexOf("#SerialRepeatCH1,") >= 0) Then
                    ElseIf (line.IndexOf("#CommentAdd1,") >= 0) Then
                    ElseIf (line.IndexOf("#CommentAdd2,") >= 0) Then
                    ElseIf (line.IndexOf("#CommentAdd3,") >= 0) Then
                    ElseIf (line.IndexOf("#CommentAdd4,") >= 0) Then
                    ElseIf (line.IndexOf("#Repeat_standalone_CH0,") >= 0) Then
                    ElseIf (line.IndexOf("#Repeat_standalone_CH1,") >= 0) Then

                    ElseIf (line.IndexOf("OUTPUT") >= 0) Then
                    ElseIf (line.IndexOf("#Guide,") >= 0) Then

                    Else
                        ' Only lines that match none of the keys above reach this point. The
                        ' headers, TONE_*, OUTPUT and comment lines caught by the empty branches
                        ' are dropped because the code after the loop writes them again, so they
                        ' appear once per save instead of piling up. Any line containing OUTPUT
                        ' anywhere is dropped as well.
                        writer.WriteLine(line)
                    End If

                Next
                ' OUTPUT depends on DACMode and, for DACMode_list(1), on BuzzerOutput. Entry 0
                ' gives 0. Entry 1 gives 6 when BuzzerOutput_list(1) is selected and 5 otherwise.
                ' Entry 2 gives 5, and any other text gives 0.
                If ComboBox_DACMode.Text = DACMode_list(0) Then
                    writer.WriteLine("OUTPUT,0")
                ElseIf ComboBox_DACMode.Text = DACMode_list(1) Then
                    If ComboBox_BuzzerOutput.Text = BuzzerOutput_list(0) Then
                        writer.WriteLine("OUTPUT,5")
                    ElseIf ComboBox_BuzzerOutput.Text = BuzzerOutput_list(1) Then
                        writer.WriteLine("OUTPUT,6")
                    Else
                        writer.WriteLine("OUTPUT,5")
                    End If
                ElseIf ComboBox_DACMode.Text = DACMode_list(2) Then
                    writer.WriteLine("OUTPUT,5")
                Else
                    writer.WriteLine("OUTPUT,0")
                End If

                ' Each TONE line holds four frequency, time and interval triples. Int16.Parse
                ' throws on empty or non-numeric text, so the time and interval boxes must hold
                ' whole numbers no larger than 32767. "/" is floating division, so a time of 25 is
                ' written as 2.5 and 30 as 3.
                LineTemp = ComboBoxFrequency1(0).Text & "," & (Int16.Parse(ComboBoxTime1(0).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval1(0).Text) / 10) & "," & ComboBoxFrequency1(1).Text & "," & (Int16.Parse(ComboBoxTime1(1).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval1(1).Text) / 10) & "," & ComboBoxFrequency1(2).Text & "," & (Int16.Parse(ComboBoxTime1(2).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval1(2).Text) / 10) & "," & ComboBoxFrequency1(3).Text & "," & (Int16.Parse(ComboBoxTime1(3).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval1(3).Text) / 10)
                writer.WriteLine("TONE_1," & LineTemp)

                LineTemp = ComboBoxFrequency2(0).Text & "," & (Int16.Parse(ComboBoxTime2(0).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval2(0).Text) / 10) & "," & ComboBoxFrequency2(1).Text & "," & (Int16.Parse(ComboBoxTime2(1).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval2(1).Text) / 10) & "," & ComboBoxFrequency2(2).Text & "," & (Int16.Parse(ComboBoxTime2(2).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval2(2).Text) / 10) & "," & ComboBoxFrequency2(3).Text & "," & (Int16.Parse(ComboBoxTime2(3).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval2(3).Text) / 10)
                writer.WriteLine("TONE_2," & LineTemp)

                LineTemp = ComboBoxFrequency3(0).Text & "," & (Int16.Parse(ComboBoxTime3(0).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval3(0).Text) / 10) & "," & ComboBoxFrequency3(1).Text & "," & (Int16.Parse(ComboBoxTime3(1).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval3(1).Text) / 10) & "," & ComboBoxFrequency3(2).Text & "," & (Int16.Parse(ComboBoxTime3(2).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval3(2).Text) / 10) & "," & ComboBoxFrequency3(3).Text & "," & (Int16.Parse(ComboBoxTime3(3).Text) / 10) & "," & (Int16.Parse(ComboBoxInterval3(3).Text) / 10)
                writer.WriteLine("TONE_3," & LineTemp)

                ' The original playlists recorded during the loop follow the tone lines. A channel
                ' with no playlist line keeps "0" and gets no line.
                If (playlist_number_ch0_org <> "0") Then
                    writer.WriteLine(playlist_number_ch0_org)
                End If
                If (playlist_number_ch1_org <> "0") Then
                    writer.WriteLine(playlist_number_ch1_org)
                End If

                ' The header lines the loop dropped are written again from the current form, so
                ' they always match the settings of this save.
                LineTemp = "#Product," & ComboBox_Product.Text
                writer.WriteLine(LineTemp)
                LineTemp = "#HostInterface," & ComboBox_HostIF.Text
                writer.WriteLine(LineTemp)
                LineTemp = "#SoundMode," & ComboBox_SoundMode.Text
                writer.WriteLine(LineTemp)
                LineTemp = "#SoundFlash," & ComboBox_SoundFlash.Text
                writer.WriteLine(LineTemp)
                LineTemp = "#DACMode," & ComboBox_DACMode.Text
                writer.WriteLine(LineTemp)

                LineTemp = "#Standalone_Comment," & TextBox_Comment.Text
                writer.WriteLine(LineTemp)
                LineTemp = "#Standalone_ROMComment," & TextBox_Standalone_ROMcomment.Text
                writer.WriteLine(LineTemp)

            End Using

            ' File.Copy without the overwrite flag fails on an existing target, so the old
            ' Standalone playlist is deleted first.
            If File.Exists("Standalone/" & t_playlistname) = True Then
                File.Delete("Standalone/" & t_playlistname)
            End If
            File.Copy(t_filename, "Standalone/" & t_playlistname)

            ' From here on the text box names the Standalone copy. Save_to_Tool_Standalone stores
            ' it as StandalonePath, and the STEP5 and STEP6 handlers read it.
            TextBox_Standalone_SoundROM.Text = "Standalone/" & t_ROMname
        Else
            MessageBox.Show("No playlist on ESPER2 output!! " & vbCrLf & "  Please create ROM and specify again." & vbCrLf & "  Please check Product Select on ESPER2", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Returning False makes the button handler skip the config update.
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Must run after a successful Standalone_Save, because it reads playlist_number_ch0_org and
    ''' playlist_number_ch1_org, which that method sets. It updates only the Standalone_* keys
    ''' already in the config; Serial_* and slot keys pass through.
    ''' </summary>
    Private Sub Save_to_Tool_Standalone()
        Dim config_filename As String = "tools/config.ini"
        Dim config_filename_temp As String = "tools/temp_config.ini"
        If File.Exists(config_filename_temp) Then
            System.IO.File.Delete(config_filename_temp)
        End If

        Using writer As New StreamWriter(config_filename_temp, False)

            ' The remembered original playlists go at the top of the new config, before any copied
            ' line.
            If (playlist_number_ch0_org <> "0") Then
                writer.WriteLine(playlist_number_ch0_org)
            End If
            If (playlist_number_ch1_org <> "0") Then
                writer.WriteLine(playlist_number_ch1_org)
            End If
            Dim config_account() As String = System.IO.File.ReadAllLines(config_filename)
            For Each line In config_account

                ' "Standalone_Comment," does not occur inside "Standalone_ROMComment,", so the
                ' branch order keeps these two keys apart.
                If line.IndexOf("Standalone_Product,") >= 0 Then
                    writer.WriteLine("Standalone_Product," & ComboBox_Product.Text)

                ElseIf line.IndexOf("Standalone_HostInterface,") >= 0 Then
                    writer.WriteLine("Standalone_HostInterface," & ComboBox_HostIF.Text)

                ElseIf line.IndexOf("Standalone_SoundFlash,") >= 0 Then
                    writer.WriteLine("Standalone_SoundFlash," & ComboBox_SoundFlash.Text)

                ElseIf line.IndexOf("Standalone_SoundMode,") >= 0 Then
                    writer.WriteLine("Standalone_SoundMode," & ComboBox_SoundMode.Text)

                ElseIf line.IndexOf("Standalone_DACMode,") >= 0 Then
                    writer.WriteLine("Standalone_DACMode," & ComboBox_DACMode.Text)

                ElseIf line.IndexOf("Standalone_BuzzerOutput,") >= 0 Then
                    writer.WriteLine("Standalone_BuzzerOutput," & ComboBox_BuzzerOutput.Text)

                ElseIf line.IndexOf("Standalone_BuzzerPower,") >= 0 Then
                    writer.WriteLine("Standalone_BuzzerPower," & ComboBox_PiezoPowerSupply.Text)

                ElseIf line.IndexOf("Standalone_Comment,") >= 0 Then
                    writer.WriteLine("Standalone_Comment," & TextBox_Comment.Text)
                ElseIf line.IndexOf("StandalonePath,") >= 0 Then
                    ' Stores the Standalone copy path set by Standalone_Save, not the path first
                    ' chosen in the box.
                    writer.WriteLine("StandalonePath," & TextBox_Standalone_SoundROM.Text)
                ElseIf line.IndexOf("StandaloneAddress,") >= 0 Then
                    writer.WriteLine("StandaloneAddress," & TextBox_Standalone_WriteAddress.Text)
                ElseIf line.IndexOf("StandaloneSize,") >= 0 Then
                    writer.WriteLine("StandaloneSize," & TextBox_Standalone_Size.Text)
                ElseIf line.IndexOf("StandaloneDate,") >= 0 Then
                    writer.WriteLine("StandaloneDate," & TextBox_Standalone_Date.Text)

                ElseIf line.IndexOf("Standalone_ROMComment,") >= 0 Then
                    writer.WriteLine("Standalone_ROMComment," & TextBox_Standalone_ROMcomment.Text)

                ElseIf (line.IndexOf("#org_PLAYLISTCH0,") >= 0) Then
                ElseIf (line.IndexOf("#org_PLAYLISTCH1,") >= 0) Then

                Else
                    ' The old #org_PLAYLISTCH0, and #org_PLAYLISTCH1, lines caught by the empty
                    ' branches above are not copied, so only the pair written at the top survives.
                    ' If both fields were "0", the config ends up with no #org lines.
                    writer.WriteLine(line)
                End If
            Next
        End Using

        ' Same delete, copy and delete swap as in Save_to_Tool_Serial.
        If File.Exists(config_filename) Then
            System.IO.File.Delete(config_filename)
            System.IO.File.Copy(config_filename_temp, config_filename)
            System.IO.File.Delete(config_filename_temp)
        End If
    End Sub

    ''' <summary>
    ''' Replaces PresetDemo/preset_playlist.txt with seven header lines from the form. It reads
    ''' nothing from the old file, so any other content there is lost.
    ''' </summary>
    Private Sub Save_Preset()
        Dim playlistname As String = "PresetDemo/preset_playlist.txt"
        Dim t_playlistname As String = "PresetDemo/temp_preset_playlist.txt"
        Dim LineTemp As String = String.Empty

        If File.Exists(t_playlistname) = True Then
            File.Delete(t_playlistname)
        End If
        ' The temp file is written first, and the preset is replaced only after the writer has
        ' closed.
        Using writer As New StreamWriter(t_playlistname, False)
            LineTemp = "#Product," & ComboBox_Product.Text
            writer.WriteLine(LineTemp)
            LineTemp = "#HostInterface," & ComboBox_HostIF.Text
            writer.WriteLine(LineTemp)
            LineTemp = "#SoundFlash," & ComboBox_SoundFlash.Text
            writer.WriteLine(LineTemp)
            LineTemp = "#SoundMode," & ComboBox_SoundMode.Text
            writer.WriteLine(LineTemp)
            LineTemp = "#DACMode," & ComboBox_DACMode.Text
            writer.WriteLine(LineTemp)
            LineTemp = "#BuzzerOutput," & ComboBox_BuzzerOutput.Text
            writer.WriteLine(LineTemp)
            LineTemp = "#BuzzerPower," & ComboBox_PiezoPowerSupply.Text
            writer.WriteLine(LineTemp)

        End Using

        ' File.Copy here has no overwrite flag, so the target is deleted first.
        If File.Exists(playlistname) = True Then
            File.Delete(playlistname)
        End If
        File.Copy(t_playlistname, playlistname)
        File.Delete(t_playlistname)

        If File.Exists(t_playlistname) Then
            System.IO.File.Delete(t_playlistname)
        End If

    End Sub

    ''' <summary>
    ''' Returns the preset ROM in PresetDemo (ROMImage_*.bin), or "" after saying there is none.
    ''' </summary>
    Private Function Get_PresetROM() As String
        ' GetFiles throws if PresetDemo does not exist. If several files match, which one is
        ' returned depends on the order GetFiles gives, and .NET does not guarantee that order.
        Dim preset_ROM() As String = Directory.GetFiles("PresetDemo", "ROMImage_*.bin")
        If preset_ROM.Length = 0 Then
            MessageBox.Show("No SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        End If
        Return preset_ROM(0)
    End Function

    Private Sub button_Update_PresetDemo_Click(sender As Object, e As EventArgs) Handles button_Update_PresetDemo.Click
        ' Without a preset ROM, nothing is saved or written. Otherwise the preset header is saved
        ' before the ROM is written at address 0x00000000.
        Dim preset_ROM As String = Get_PresetROM()
        If preset_ROM = "" Then
            Exit Sub
        End If
        Save_Preset()
        Write_SoundROM(preset_ROM, "0x00000000")
    End Sub

    Private Sub button_Set_SpeakerStandalone_Click(sender As Object, e As EventArgs) Handles button_Set_SpeakerStandalone.Click
        Dim preset_ROM As String = Get_PresetROM()
        If preset_ROM = "" Then
            Exit Sub
        End If
        ' The parameter file name is the product text, an underscore and the ROM's file name; for
        ' example, product P and PresetDemo/ROMImage_a.bin give PresetDemo/P_ROMImage_a.bin.
        Write_Parameter("PresetDemo/" & ComboBox_Product.Text & "_" & Path.GetFileName(preset_ROM))
    End Sub

    Private Sub button_Serial_ExeWrite_Click(sender As Object, e As EventArgs) Handles button_Serial_ExeWrite0.Click, button_Serial_ExeWrite1.Click, button_Serial_ExeWrite2.Click, button_Serial_ExeWrite3.Click
        ' One handler serves the four serial write buttons. Each button's Tag is the slot index
        ' into the TextBox_Serial_SoundROM array, and the same index is passed to
        ' CheckSaved_or_NOT and ExeWriteSoundROM.
        Dim target_bt As Button = CType(sender, Button)
        If TextBox_Serial_SoundROM(target_bt.Tag).Text = "" Then
            MessageBox.Show("No SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Dim Ret_check_saved As String = 0
        ' A result of 1 from CheckSaved_or_NOT stops the write; any other result writes the slot.
        Ret_check_saved = CheckSaved_or_NOT(target_bt.Tag)
        If Ret_check_saved = 1 Then
            Return
        Else
            ExeWriteSoundROM(target_bt.Tag)
        End If


    End Sub


    Private Sub button_CreateParameter_Click(sender As Object, e As EventArgs) Handles button_CreateParameter.Click
        Dim playlistname As String = String.Empty
        Dim ROMname As String = String.Empty
        Dim t_playlistname As String = String.Empty
        Dim t_ROMname As String = String.Empty
        If TOPEmpty_Check() = "1" Then
            Exit Sub
        End If
        ' Paths are derived as in Standalone_Save, so after a save they point at the Standalone
        ' ROM copy and its rewritten playlist.
        ROMname = TextBox_Standalone_SoundROM.Text
        playlistname = ROMname.Replace("ROMImage", "PlayList")
        playlistname = playlistname.Replace(".bin", ".txt")

        t_ROMname = Path.GetFileName(TextBox_Standalone_SoundROM.Text)
        t_playlistname = t_ROMname.Replace("ROMImage", "PlayList")
        t_playlistname = t_playlistname.Replace(".bin", ".txt")

        ' Both the ROM and its playlist must exist before the external tool is started.
        If File.Exists(ROMname) = False Then
            MessageBox.Show("Error, No SoundROM,  Please try to select target SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If File.Exists(playlistname) = False Then
            MessageBox.Show("Error, No Playlist,  Please try to select target SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The output name is the one the STEP5 handler writes: product text, an underscore and the
        ' ROM file name, placed in Standalone.
        Dim outputfile As String = ComboBox_Product.Text + "_" + t_ROMname
        ' The arguments are the quoted playlist path, the quoted ROM path, -d and the quoted
        ' output path; for example, "PL.txt" "R.bin" -d  "Standalone\P_R.bin".
        Dim args As String = String.Format(" ""{0}"" ""{1}"" {2} ""{3}""", playlistname, ROMname, "-d ", "Standalone\" + outputfile)
        Dim myprocess As System.Diagnostics.Process = System.Diagnostics.Process.Start("tools\create_parameters_s1v3f35x.exe", args)
        ' WaitForExit blocks the form until the tool finishes so that its exit code can be read.
        ' Only exit code 1 shows an error.
        myprocess.WaitForExit()
        If myprocess.ExitCode = 1 Then
            MessageBox.Show("Error, Please try to select target SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        myprocess.Dispose()

    End Sub

    ''' <summary>
    ''' STEP5: writes the parameter that STEP4 made, Standalone/&lt;product&gt;_&lt;ROM file name&gt;.
    ''' </summary>
    Private Sub button_Standalone_ExeWriteParameter_Click(sender As Object, e As EventArgs) Handles button_Standalone_ExeWriteParameter.Click
        ' The file must already exist from the STEP4 handler, made with the same product selection
        ' and ROM; this handler only builds the name.
        Write_Parameter("Standalone/" & ComboBox_Product.Text & "_" & Path.GetFileName(TextBox_Standalone_SoundROM.Text))
    End Sub

    ''' <summary>
    ''' STEP6: writes the standalone ROM at the Start Address shown (without 0x).
    ''' </summary>
    Private Sub button_Standalone_ExeWrite_Click(sender As Object, e As EventArgs) Handles button_Standalone_ExeWrite.Click
        ' Checks the Standalone ROM path that Standalone_Save put in the text box; if the file is
        ' missing, the handler stops before calling Write_SoundROM.
        If File.Exists(TextBox_Standalone_SoundROM.Text) = False Then
            MessageBox.Show("No SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Write_SoundROM(TextBox_Standalone_SoundROM.Text, "0x" & TextBox_Standalone_WriteAddress.Text)
    End Sub



End Class
