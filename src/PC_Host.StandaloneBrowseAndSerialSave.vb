' Lets the user pick a standalone sound ROM image, checks it, and loads the matching playlist text
' file into the standalone controls; it also saves a chosen serial ROM slot into a Demo folder
' with a rebuilt playlist and updated tool config. The playlist path always comes from the ROM
' path, with "ROMImage" swapped for "PlayList" and ".bin" for ".txt". Browsing relies on the
' shared FixedCode, SoundROMSize and TimeStamp fields, which are read right after Get_ROMinfo
' runs. Files are rewritten by writing a temp file in the current directory, deleting the target
' and copying the temp over it.
Imports System.IO

Partial Public Class PC_Host
    Inherits Form

    ''' <summary>
    ''' Runs only when the dialog returns OK. Any failed check shows an error and returns before a
    ''' text box changes, so the panel keeps showing the previously loaded ROM.
    ''' </summary>
    Private Sub button_Standalone_Search_Click(sender As Object, e As EventArgs) Handles button_Standalone_Search.Click
        Dim ROMPath As String
        Dim PlaylistPath As String
        Dim SafeFileName As String
        Dim ofd As New OpenFileDialog()
        ' Relative to the process's current directory, so the starting folder follows wherever the
        ' program was launched from.
        ofd.InitialDirectory = Environment.CurrentDirectory & "\Standalone"
        ofd.Filter = "SoundROM File(ROMImage_*.bin;)|ROMImage_*.bin|All Files(*.*)|*.*"
        If ofd.ShowDialog() = DialogResult.OK Then
            ROMPath = ofd.FileName
            ' Replace acts on the whole path, so a folder name containing "ROMImage" or ".bin" is
            ' rewritten too. For example ...\Standalone\ROMImage_C01.bin becomes
            ' ...\Standalone\PlayList_C01.txt.
            PlaylistPath = ROMPath.Replace("ROMImage", "PlayList")
            PlaylistPath = PlaylistPath.Replace(".bin", ".txt")
            SafeFileName = ofd.SafeFileName

            ' Only file names starting ROMImage_C, ROMImage_V or ROMImage_S are accepted; the
            ' dialog filter alone would still let any file through under "All Files".
            If Not (SafeFileName.StartsWith("ROMImage_C") Or SafeFileName.StartsWith("ROMImage_V") Or SafeFileName.StartsWith("ROMImage_S")) Then
                MessageBox.Show("Please check Product Setting on ESPER2, unsupported project should be selected", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' FixedCode, SoundROMSize and TimeStamp are read after this call, so nothing that
            ' reads them may move above it.
            Call Get_ROMinfo(ROMPath)
            ' The image is rejected unless the fixed code equals this exact constant.
            If FixedCode <> &H30525345 Then
                MessageBox.Show("This bin file is breken", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Size limits apply only when the first SoundFlash entry is selected. Product entry 0
            ' allows images below &H10000 (65536 bytes, 64KB); any other product allows below
            ' &H28000 (163840 bytes, 160KB). Sizes equal to the limit are rejected.
            If ComboBox_SoundFlash.Text = SoundFlash_list(0) Then
                If ComboBox_Product.Text = Product_list(0) Then
                    If SoundROMSize >= &H10000 Then
                        MessageBox.Show("Please set < 64KB SoundROM size for S1V3F351", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                Else
                    If SoundROMSize >= &H28000 Then
                        MessageBox.Show("Please set < 160KB SoundROM size for S1V3F352", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
            End If

            TextBox_Standalone_Size.Text = SoundROMSize
            TextBox_Standalone_Date.Text = TimeStamp
            ' Must be set before ReadPlaylist_Standalone runs, because that method takes its
            ' folder name from this text box.
            TextBox_Standalone_SoundROM.Text = ROMPath

            ' If the playlist file does not exist, the call changes nothing, and the ROM fields
            ' set above stay filled.
            Call ReadPlaylist_Standalone(PlaylistPath)

            ofd.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Reads the playlist file three times: first to find out whether original play-list lines
    ''' exist, then to build the sequence drop-down items, then to fill every other control. Nothing
    ''' happens if the file is missing.
    ''' </summary>
    Private Sub ReadPlaylist_Standalone(ByVal PlaylistPath_Standalone As String)
        ' FromDirectory is the name of the folder that holds the ROM, for a relative or a full path.
        ' Unless it is Standalone, the volume, speed, pitch and diff-volume boxes get fixed
        ' defaults instead of the file's values.
        Dim FromDirectory As String = Path.GetFileName(Path.GetDirectoryName(TextBox_Standalone_SoundROM.Text))
        If File.Exists(PlaylistPath_Standalone) Then
            Dim i As Integer
            Dim org_flag As String = 0

            Dim StandaloneStop_names As String
            Dim ch0_playlist As String = ""
            Dim ch1_playlist As String = ""
            TextBox_Comment.Text = ""
            TextBox_Standalone_ROMcomment.Text = ""

            'Read Original playlist flag
            For Each line As String In File.ReadAllLines(PlaylistPath_Standalone)
                ' Any single "#org_PLAYLISTCH0," line anywhere in the file switches the next pass
                ' to the #org_ lines for both channels.
                If (line.IndexOf("#org_PLAYLISTCH0,") >= 0) Then
                    org_flag = 1
                End If

            Next

            '    Read playlist form playlist
            Dim ch0_docfile As String() = Nothing
            Dim ch1_docfile As String() = Nothing

            For Each line As String In File.ReadAllLines(PlaylistPath_Standalone)

                ' Each matching line overwrites the previous value, so the last matching line in
                ' the file wins. A channel with no matching line keeps an empty list.
                If org_flag = 0 Then

                    If (line.IndexOf("PLAY_LIST_CH0,") >= 0) Then
                        ch0_playlist = line.Split(",")(1)
                    ElseIf (line.IndexOf("PLAY_LIST_CH1,") >= 0) Then
                        ch1_playlist = line.Split(",")(1)
                    End If

                Else

                    If (line.IndexOf("#org_PLAYLISTCH0,") >= 0) Then
                        ch0_playlist = line.Split(",")(1)
                    ElseIf (line.IndexOf("#org_PLAYLISTCH1,") >= 0) Then
                        ch1_playlist = line.Split(",")(1)
                    End If

                End If
            Next

            ' Each channel has 15 sequence boxes (indexes 0 to 14). They are cleared so that
            ' loading a second ROM does not stack items on top of the old ones.
            For i = 0 To 14
                ComboBox_Standalone_SeqNo_CH0(i).Items.Clear()
                ComboBox_Standalone_SeqNo_CH1(i).Items.Clear()
            Next

            ' The item list is the playlist names followed by one stop entry and three tone names.
            ' For example "A/B" gives items A, B, stop, tone 0, tone 1, tone 2. An empty list
            ' still adds one blank item first, because splitting an empty string gives one empty
            ' element.
            StandaloneStop_names = ch0_playlist & "/" & StandaloneStop_name(0) & "/" & tone_name(0) & "/" & tone_name(1) & "/" & tone_name(2)
            ch0_docfile = StandaloneStop_names.Split("/")

            For i = 0 To 14
                With ComboBox_Standalone_SeqNo_CH0(i)
                    For j = 0 To ch0_docfile.Length - 1
                        .Items.Add(ch0_docfile(j))
                    Next
                End With
            Next

            StandaloneStop_names = ch1_playlist & "/" & StandaloneStop_name(0) & "/" & tone_name(0) & "/" & tone_name(1) & "/" & tone_name(2)
            ch1_docfile = StandaloneStop_names.Split("/")

            For i = 0 To 14
                For j = 0 To ch1_docfile.Length - 1
                    ComboBox_Standalone_SeqNo_CH1(i).Items.Add(ch1_docfile(j))
                Next
            Next

            ' The tests run in order and the first key found anywhere in the line wins. A comment
            ' line that contains an earlier key such as "KEYCODE," is therefore handled as that
            ' key.
            For Each line As String In File.ReadAllLines(PlaylistPath_Standalone)
                If (line.IndexOf("KEYCODE,") >= 0) Then
                    Dim columns As String() = line.Split(",")
                    TextBox_KEYCODE_standalone.Text = columns(1)
                ElseIf (line.IndexOf("VOLUME_CH0,") >= 0) Then
                    ' Takes up to three values separated by slashes from the field after the first
                    ' comma. Fields after a second comma are ignored.
                    Dim volumes As String() = line.Split(",")(1).Split("/")

                    If FromDirectory = "Standalone" Then

                        Dim volumes_length As Int16 = 2

                        ' Limits the loop to the values present. "10/20" gives a length of 2 and
                        ' fills boxes 0 and 1, leaving box 2 as it was.
                        If volumes.Length < 3 Then
                            volumes_length = volumes.Length - 1
                        End If

                        For j = 0 To volumes_length
                            ComboBox_Standalone_Volume_CH0(j).Text = Set_VOLUME_value2db(volumes(j))
                        Next
                    Else
                        ComboBox_Standalone_Volume_CH0(0).Text = "0x7E"
                        ComboBox_Standalone_Volume_CH0(1).Text = "0x78"
                        ComboBox_Standalone_Volume_CH0(2).Text = "0x70"
                    End If

                ElseIf (line.IndexOf("VOLUME_CH1,") >= 0) Then
                    Dim volumes As String() = line.Split(",")(1).Split("/")

                    If FromDirectory = "Standalone" Then

                        Dim volumes_length As Int16 = 2

                        If volumes.Length < 3 Then
                            volumes_length = volumes.Length - 1
                        End If

                        For j = 0 To volumes_length
                            ComboBox_Standalone_Volume_CH1(j).Text = Set_VOLUME_value2db(volumes(j))
                        Next
                    Else
                        ComboBox_Standalone_Volume_CH1(0).Text = "0x7E"
                        ComboBox_Standalone_Volume_CH1(1).Text = "0x78"
                        ComboBox_Standalone_Volume_CH1(2).Text = "0x70"
                    End If

                ElseIf (line.IndexOf("SPEED,") >= 0) Then
                    ' Same up-to-three-values rule as the volume lines, but each value is
                    ' converted by Set_SPEED_value2percent.
                    Dim volumes As String() = line.Split(",")(1).Split("/")
                    If FromDirectory = "Standalone" Then

                        Dim volumes_length As Int16 = 2

                        If volumes.Length < 3 Then
                            volumes_length = volumes.Length - 1
                        End If

                        For j = 0 To volumes_length
                            ComboBox_Standalone_Speed(j).Text = Set_SPEED_value2percent(volumes(j))
                        Next
                    Else
                        ComboBox_Standalone_Speed(0).Text = "115"
                        ComboBox_Standalone_Speed(1).Text = "100"
                        ComboBox_Standalone_Speed(2).Text = "85"
                    End If

                ElseIf (line.IndexOf("PITCH,") >= 0) Then
                    ' Same up-to-three-values rule, converted by Set_PITCH_value2percent.
                    Dim volumes As String() = line.Split(",")(1).Split("/")
                    If FromDirectory = "Standalone" Then

                        Dim volumes_length As Int16 = 2

                        If volumes.Length < 3 Then
                            volumes_length = volumes.Length - 1
                        End If

                        For j = 0 To volumes_length
                            ComboBox_Standalone_Pitch(j).Text = Set_PITCH_value2percent(volumes(j))
                        Next
                    Else
                        ComboBox_Standalone_Pitch(0).Text = "110"
                        ComboBox_Standalone_Pitch(1).Text = "100"
                        ComboBox_Standalone_Pitch(2).Text = "90"
                    End If

                ElseIf (line.IndexOf("VOLUME_DIFF,") >= 0) Then
                    If FromDirectory = "Standalone" Then
                        Dim columns As String() = line.Split(",")
                        ComboBox_DiffVolume.Text = Set_DIFFVOLUME_value2db(columns(1))
                    Else
                        ' Outside the Standalone folder, the diff volume takes entry 6 of
                        ' diffvolume_db instead of the file's value.
                        ComboBox_DiffVolume.Text = diffvolume_db(6)
                    End If

                ElseIf (line.IndexOf("REPEAT_CH0,") >= 0) Then
                    ' Splits on both commas and slashes, so column 0 is the key and the repeat
                    ' counts follow. "REPEAT_CH0,2/3" fills boxes 0 and 1 with 2 and 3.
                    Dim columns As String() = line.Split(","c, "/"c)

                    ' Every box is reset to "1" first, so boxes beyond the values in the file show
                    ' one repeat, not an old value.
                    For j = 0 To 14
                        ComboBox_Standalone_Repeat_CH0(j).Text = "1"
                    Next

                    For j = 0 To columns.Length - 2
                        ComboBox_Standalone_Repeat_CH0(j).Text = columns(j + 1)
                    Next

                ElseIf (line.IndexOf("REPEAT_CH1,") >= 0) Then
                    Dim columns As String() = line.Split(","c, "/"c)

                    For j = 0 To 14
                        ComboBox_Standalone_Repeat_CH1(j).Text = "1"
                    Next

                    For j = 0 To columns.Length - 2
                        ComboBox_Standalone_Repeat_CH1(j).Text = columns(j + 1)
                    Next

                ElseIf (line.IndexOf("PLAY_LIST_CH0,") >= 0) Then
                    ' The selections always come from the PLAY_LIST_CH0 line, even when the
                    ' drop-down items were built from the #org_ lines.
                    Dim columns As String() = line.Split(","c, "/"c)
                    Dim columns_length As Int16

                    ' Unlisted slots show the stop entry.
                    For j = 0 To 14
                        ComboBox_Standalone_SeqNo_CH0(j).Text = StandaloneStop_name(0)
                    Next

                    ' Caps the filled slots at 15. With 20 columns, columns 1 to 15 go to boxes 0
                    ' to 14 and the rest are ignored. With 4 columns, boxes 0 to 2 are filled.
                    If columns.Length < 16 Then
                        columns_length = columns.Length - 2

                    Else
                        columns_length = 14
                    End If

                    For j = 0 To columns_length
                        ComboBox_Standalone_SeqNo_CH0(j).Text = Set_TONE_value2name(columns(j + 1))
                    Next

                ElseIf (line.IndexOf("PLAY_LIST_CH1,") >= 0) Then
                    Dim columns As String() = line.Split(","c, "/"c)
                    Dim columns_length As Int16

                    For j = 0 To 14
                        ComboBox_Standalone_SeqNo_CH1(j).Text = StandaloneStop_name(0)
                    Next

                    If (columns.Length < 16) Then
                        columns_length = columns.Length - 2

                    Else
                        columns_length = 14
                    End If

                    For j = 0 To columns_length
                        ComboBox_Standalone_SeqNo_CH1(j).Text = Set_TONE_value2name(columns(j + 1))
                    Next

                ElseIf (line.IndexOf("TONE_1,") >= 0) Then
                    ' Expects four steps of three fields each (frequency, time, interval) at
                    ' columns 1 to 12. Time and interval are multiplied by 10 for display, so
                    ' "TONE_1,440,5,3,..." shows 440, 50 and 30. A missing or non-numeric field
                    ' makes Int16.Parse throw.
                    Dim columns As String() = line.Split(",")

                    For j = 0 To 3
                        ComboBoxFrequency1(j).Text = Int16.Parse(columns(j * 3 + 1))
                        ComboBoxTime1(j).Text = Int16.Parse(columns(j * 3 + 2)) * 10
                        ComboBoxInterval1(j).Text = Int16.Parse(columns(j * 3 + 3)) * 10
                    Next

                ElseIf (line.IndexOf("TONE_2,") >= 0) Then
                    Dim columns As String() = line.Split(",")

                    For j = 0 To 3
                        ComboBoxFrequency2(j).Text = Int16.Parse(columns(j * 3 + 1))
                        ComboBoxTime2(j).Text = Int16.Parse(columns(j * 3 + 2)) * 10
                        ComboBoxInterval2(j).Text = Int16.Parse(columns(j * 3 + 3)) * 10
                    Next

                ElseIf (line.IndexOf("TONE_3,") >= 0) Then
                    Dim columns As String() = line.Split(",")

                    For j = 0 To 3
                        ComboBoxFrequency3(j).Text = Int16.Parse(columns(j * 3 + 1))
                        ComboBoxTime3(j).Text = Int16.Parse(columns(j * 3 + 2)) * 10
                        ComboBoxInterval3(j).Text = Int16.Parse(columns(j * 3 + 3)) * 10
                    Next

                ElseIf (line.IndexOf("#Product,") >= 0) Then
                    ' These settings lines set the product and hardware combos after the size
                    ' check in the browse handler has already used the earlier selections.
                    Dim columns As String() = line.Split(",")
                    ComboBox_Product.Text = columns(1)

                ElseIf (line.IndexOf("#HostInterface,") >= 0) Then
                    Dim columns As String() = line.Split(",")
                    ComboBox_HostIF.Text = columns(1)

                ElseIf (line.IndexOf("#SoundMode,") >= 0) Then
                    Dim columns As String() = line.Split(",")
                    ComboBox_SoundMode.Text = columns(1)

                ElseIf (line.IndexOf("#SoundFlash,") >= 0) Then
                    Dim columns As String() = line.Split(",")
                    ComboBox_SoundFlash.Text = columns(1)

                ElseIf (line.IndexOf("#DACMode,") >= 0) Then
                    Dim columns As String() = line.Split(",")
                    ComboBox_DACMode.Text = columns(1)

                ElseIf (line.IndexOf("#BuzzerOutput,") >= 0) Then
                    Dim columns As String() = line.Split(",")
                    ComboBox_BuzzerOutput.Text = columns(1)

                ElseIf (line.IndexOf("#BuzzerPower,") >= 0) Then
                    Dim columns As String() = line.Split(",")
                    ComboBox_PiezoPowerSupply.Text = columns(1)

                ElseIf (line.IndexOf("Standalone_Comment,") >= 0) Then
                    ' Only the text before the first comma in the comment is kept, because only
                    ' column 1 is read.
                    Dim columns As String() = line.Split(",")
                    TextBox_Comment.Text = columns(1)
                ElseIf (line.IndexOf("Standalone_ROMComment,") >= 0) Then
                    Dim columns As String() = line.Split(",")
                    TextBox_Standalone_ROMcomment.Text = columns(1)

                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Returns "1" if the size is out of range or cannot be parsed, otherwise "0". Values are
    ''' parsed as decimal, and any parse exception is caught and reported as a wrong address.
    ''' </summary>
    Private Function sizecheck(ByVal strVal2 As String) As String
        Dim ERROR_flag As String = 0

        Try
            Dim num As Integer = Convert.ToInt32(strVal2, 10)
            ' Uses the same selection conditions and byte limits as the browse handler. For
            ' example "70000" with product 0 is at least 65536, so it is an error.
            If ComboBox_SoundFlash.Text = SoundFlash_list(0) Then
                If ComboBox_Product.Text = Product_list(0) Then
                    If num >= &H10000 Then
                        MessageBox.Show("Please set < 64KB SoundROM size for S1V3F351", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ERROR_flag = 1
                    End If
                Else


                    If num >= &H28000 Then
                        MessageBox.Show("Please set < 64KB SoundROM size for S1V3F351 ", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ERROR_flag = 1
                    End If
                End If
            End If


        Catch ex As Exception
            MessageBox.Show("Please set right address ", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ERROR_flag = 1
        End Try

        sizecheck = ERROR_flag

    End Function
    ''' <summary>
    ''' The four slot buttons share this handler, and each button's Tag holds its slot number.
    ''' Save_to_Tool_Serial runs even if Save_Serial_Click returned early, and it runs after the
    ''' slot's ROM text box may have been switched to the Demo path.
    ''' </summary>
    Private Sub button_Serial_Save_Click(sender As Object, e As EventArgs) Handles button_Serial_Save_add0.Click,
        button_Serial_Save_add3.Click,
        button_Serial_Save_add2.Click,
        button_Serial_Save_add1.Click
        Dim clickedButton As Button = CType(sender, Button)
        Call Save_Serial_Click(clickedButton.Tag)
        Call Save_to_Tool_Serial(clickedButton.Tag)
    End Sub

    ''' <summary>
    ''' SoundROM_Num is the slot number as a string, used both to index the slot's control arrays
    ''' and to build the "Demo" folder name, so slot 2 writes into Demo2.
    ''' </summary>
    Private Sub Save_Serial_Click(ByVal SoundROM_Num As String)
        Dim ROMPath As String
        Dim ROMFileName As String
        Dim PlaylistPath As String
        Dim PlaylistFileName As String
        ROMPath = TextBox_Serial_SoundROM(SoundROM_Num).Text
        PlaylistPath = ROMPath.Replace("ROMImage", "PlayList")
        PlaylistPath = PlaylistPath.Replace(".bin", ".txt")

        ROMFileName = IO.Path.GetFileName(ROMPath)
        PlaylistFileName = ROMFileName.Replace("ROMImage", "PlayList")
        PlaylistFileName = PlaylistFileName.Replace(".bin", ".txt")


        ' Stops without saving when TOPEmpty_Check returns 1.
        If TOPEmpty_Check() = 1 Then
            Exit Sub
        End If

        If ComboBox_Serial_WriteAddress(SoundROM_Num).Text = "" Then
            MessageBox.Show("Please Set Write Address", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        Dim ConfigPath As String
        Dim ConfigPathTemp As String

        'Save SoundROM to Demo Folder
        If File.Exists(PlaylistPath) Then



            ' Paths are relative to the current directory, and the Demo folder must already exist
            ' for File.Copy to work. An existing ROM copy is kept, which lets a ROM already moved
            ' into Demo be saved again without copying it onto itself.
            If Not File.Exists("Demo" & SoundROM_Num & "/" & ROMFileName) Then
                File.Copy(ROMPath, "Demo" & SoundROM_Num & "/" & ROMFileName, True)
            End If

            ' The temp file is written in full before the Demo playlist is replaced, because the
            ' source playlist can be that same Demo file on a repeat save.
            Dim playliststemp As String = "temp_playlist.txt"
            If File.Exists(playliststemp) Then
                File.Delete(playliststemp)
            End If

            Using sw = New StreamWriter(playliststemp, False)
                Dim line1 As String
                ROMPath = TextBox_Serial_SoundROM(SoundROM_Num).Text
                PlaylistPath = ROMPath.Replace("ROMImage", "PlayList")
                PlaylistPath = PlaylistPath.Replace(".bin", ".txt")

                ' Only the ROM size, key code and both PLAY_LIST lines are copied through. SPEED
                ' and PITCH lines are written with value 0, and every other line, including
                ' settings lines from an earlier save, is dropped and written again below.
                For Each line As String In IO.File.ReadAllLines(PlaylistPath)
                    If (line.IndexOf("ROM_SIZE,") >= 0) Then
                        sw.WriteLine(line)

                    ElseIf (line.IndexOf("KEYCODE,") >= 0) Then
                        sw.WriteLine(line)

                    ElseIf (line.IndexOf("PLAY_LIST_CH0,") >= 0) Then
                        sw.WriteLine(line)

                    ElseIf (line.IndexOf("PLAY_LIST_CH1,") >= 0) Then
                        sw.WriteLine(line)

                    ElseIf (line.IndexOf("SPEED,") >= 0) Then
                        line1 = "SPEED,0"
                        sw.WriteLine(line1)
                    ElseIf (line.IndexOf("PITCH,") >= 0) Then
                        line1 = "PITCH,0"
                        sw.WriteLine(line1)
                    End If
                Next
                line1 = "#Product," & ComboBox_Product.Text
                sw.WriteLine(line1)

                line1 = "#HostInterface," & ComboBox_HostIF.Text
                sw.WriteLine(line1)

                line1 = "#SoundMode," & ComboBox_SoundMode.Text
                sw.WriteLine(line1)

                line1 = "#SoundFlash," & ComboBox_SoundFlash.Text
                sw.WriteLine(line1)

                line1 = "#DACMode," & ComboBox_DACMode.Text
                sw.WriteLine(line1)

                line1 = "#BuzzerOutput," & ComboBox_BuzzerOutput.Text
                sw.WriteLine(line1)

                line1 = "#BuzzerPower," & ComboBox_PiezoPowerSupply.Text
                sw.WriteLine(line1)

                line1 = "#Serial_Comment," & TextBox_Comment.Text
                sw.WriteLine(line1)

                ' The slot number is joined to the key, so slot 2 writes
                ' "#WriteAddress2,<address>" and "#CommentAdd2,<comment>".
                line1 = "#WriteAddress" & SoundROM_Num & "," & ComboBox_Serial_WriteAddress(SoundROM_Num).Text
                sw.WriteLine(line1)

                line1 = "#CommentAdd" & SoundROM_Num & "," & TextBox_comment_add(SoundROM_Num).Text
                sw.WriteLine(line1)

            ' The serial volume, repeat, speed and pitch are stored as converted values, not as
            ' the text shown in the combos.
            line1 = "#SerialVolCH0," & Set_VOLUME_db2value(ComboBox_Serial_Volume_CH0.Text)
            sw.WriteLine(line1)

            line1 = "#SerialRepeatCH0," & Set_REPEAT_times2value(ComboBox_Serial_Repeat_CH0.Text)
            sw.WriteLine(line1)

            line1 = "#SerialSpeed," & Set_SPEED_percent2value(ComboBox_Serial_Speed.Text)
            sw.WriteLine(line1)

            line1 = "#SerialPitch," & Set_PITCH_percent2value(ComboBox_Serial_Pitch.Text)
            sw.WriteLine(line1)

            line1 = "#SerialVolCH1," & Set_VOLUME_db2value(ComboBox_Serial_Volume_CH1.Text)
            sw.WriteLine(line1)

            line1 = "#SerialRepeatCH1," & Set_REPEAT_times2value(ComboBox_Serial_Repeat_CH1.Text)
            sw.WriteLine(line1)

            line1 = "#Serial_Tone_Repeat," & Set_REPEAT_times2value(ComboBox_Serial0_rep.Text)
            sw.WriteLine(line1)

      End Using 'sw
            If File.Exists("Demo" & SoundROM_Num & "/" & PlaylistFileName) Then
                File.Delete("Demo" & SoundROM_Num & "/" & PlaylistFileName)
            End If

            'Save playlist.txt
            File.Copy(playliststemp, "Demo" & SoundROM_Num & "/" & PlaylistFileName)

            'delete temp playlist
            File.Delete(playliststemp)

            ' From here on, the slot points at its Demo copy, so later saves and
            ' Save_to_Tool_Serial read from the Demo folder.
            TextBox_Serial_SoundROM(SoundROM_Num).Text = "Demo" & SoundROM_Num & "/" & ROMFileName

            MessageBox.Show("SoundROM is stored to Demo" & SoundROM_Num & " Folder", "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            ' Nothing is copied when the playlist is missing, and the config file below is not
            ' touched.
            MessageBox.Show("No playlist on ESPER2 output!! " & vbCrLf & "  Please create ROM and specify again." & vbCrLf & "  Please check Product Select on ESPER2", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        ConfigPath = "tools/config.ini"
        ConfigPathTemp = "tools/temp_config.ini"
        If File.Exists(ConfigPathTemp) Then
            File.Delete(ConfigPathTemp)
        End If
        'Write temp_Config
        Using sw1 = New StreamWriter(ConfigPathTemp, False)
            ' Copies the config line by line and replaces only the tone and tone-repeat lines. If
            ' tools/config.ini is missing, ReadAllLines throws here.
            For Each line As String In IO.File.ReadAllLines(ConfigPath)

                If (line.IndexOf("Serial_TONE,") >= 0) Then
                    Dim tone_01 As String

                    ' Builds twelve comma-separated values: frequency, time and interval for each
                    ' of the four steps, in step order, as the combo text.
                    tone_01 = ComboBoxSerialFrequency(0).Text & "," &
                    ComboBoxSerialTime(0).Text & "," &
                    ComboBoxSerialInterval(0).Text & "," &
                    ComboBoxSerialFrequency(1).Text & "," &
                    ComboBoxSerialTime(1).Text & "," &
                    ComboBoxSerialInterval(1).Text & "," &
                    ComboBoxSerialFrequency(2).Text & "," &
                    ComboBoxSerialTime(2).Text & "," &
                    ComboBoxSerialInterval(2).Text & "," &
                    ComboBoxSerialFrequency(3).Text & "," &
                    ComboBoxSerialTime(3).Text & "," &
                    ComboBoxSerialInterval(3).Text

                    sw1.WriteLine("Serial_TONE," & tone_01)
                ElseIf (line.IndexOf("Serial_Tone_Repeat,") >= 0) Then
                    ' Unlike the playlist, which stores the converted repeat value, the config
                    ' gets the raw combo text.
                    sw1.WriteLine("Serial_Tone_Repeat," & ComboBox_Serial0_rep.Text)


                Else
                    sw1.WriteLine(line)

                End If

            Next
        End Using

        ' Delete Config
        If File.Exists(ConfigPath) Then
            ' The original config is replaced only if it still exists. Otherwise the temp file
            ' stays behind and the next save deletes it first.
            File.Delete(ConfigPath)

            '   rename config
            File.Copy(ConfigPathTemp, ConfigPath)
            '  Delete temp_config.ini
            File.Delete(ConfigPathTemp)

        End If

    End Sub

    ''' <summary>
    ''' Rewrites the slot's own playlist in place, not the Demo copy, and writes content only when
    ''' the selected tab's text is "Serial Interface".
    ''' </summary>
    Private Sub Save_to_Playlist(ByVal SoundROM_Num As String)
        Dim ROMPath As String
        Dim PlaylistPath As String

        Dim playliststemp As String = "temp_playlist.txt"
        If File.Exists(playliststemp) Then
            File.Delete(playliststemp)
        End If

        Using sw = New StreamWriter(playliststemp, False)
            If TabControl1.SelectedTab.Text = "Serial Interface" Then
                Dim line1 As String

                ROMPath = TextBox_Serial_SoundROM(SoundROM_Num).Text
                PlaylistPath = ROMPath.Replace("ROMImage", "PlayList")
                PlaylistPath = PlaylistPath.Replace(".bin", ".txt")

                ' Keeps the same four key lines as the Demo save and zeroes SPEED and PITCH. The
                ' settings lines are written right after the PITCH line, so they appear only if
                ' the source has a PITCH line.
                For Each line As String In IO.File.ReadAllLines(PlaylistPath)
                    If (line.IndexOf("ROM_SIZE,") >= 0) Then
                        sw.WriteLine(line)

                    ElseIf (line.IndexOf("KEYCODE,") >= 0) Then
                        sw.WriteLine(line)

                    ElseIf (line.IndexOf("PLAY_LIST_CH0,") >= 0) Then
                        sw.WriteLine(line)

                    ElseIf (line.IndexOf("PLAY_LIST_CH1,") >= 0) Then
                        sw.WriteLine(line)

                    ElseIf (line.IndexOf("SPEED,") >= 0) Then
                        line1 = "SPEED,0"
                        sw.WriteLine(line1)
                    ElseIf (line.IndexOf("PITCH,") >= 0) Then
                        line1 = "PITCH,0"
                        sw.WriteLine(line1)

                        line1 = "#Product," & ComboBox_Product.Text
                        sw.WriteLine(line1)

                        line1 = "#HostInterface," & ComboBox_HostIF.Text
                        sw.WriteLine(line1)

                        line1 = "#SoundMode," & ComboBox_SoundMode.Text
                        sw.WriteLine(line1)

                        line1 = "#SoundFlash," & ComboBox_SoundFlash.Text
                        sw.WriteLine(line1)

                        line1 = "#DACMode," & ComboBox_DACMode.Text
                        sw.WriteLine(line1)

                        line1 = "#BuzzerOutput," & ComboBox_BuzzerOutput.Text
                        sw.WriteLine(line1)

                        line1 = "#BuzzerPower," & ComboBox_PiezoPowerSupply.Text
                        sw.WriteLine(line1)

                        line1 = "#Serial_Comment," & TextBox_Comment.Text
                        sw.WriteLine(line1)

                        ' Unlike the Demo save, the slot number is a separate field, giving
                        ' "#WriteAddress,2,<address>". The comment line carries no slot number at
                        ' all.
                        line1 = "#WriteAddress," & SoundROM_Num & "," & ComboBox_Serial_WriteAddress(SoundROM_Num).Text
                        sw.WriteLine(line1)

                        line1 = "#CommentAdd," & TextBox_comment_add(SoundROM_Num).Text
                        sw.WriteLine(line1)

                    line1 = "#SerialVolCH0," & Set_VOLUME_db2value(ComboBox_Serial_Volume_CH0.Text)
                    sw.WriteLine(line1)

                    line1 = "#SerialRepeatCH0," & Set_REPEAT_times2value(ComboBox_Serial_Repeat_CH0.Text)
                    sw.WriteLine(line1)

                    line1 = "#SerialSpeed," & Set_SPEED_percent2value(ComboBox_Serial_Speed.Text)
                    sw.WriteLine(line1)

                    line1 = "#SerialPitch," & Set_PITCH_percent2value(ComboBox_Serial_Pitch.Text)
                    sw.WriteLine(line1)

                    line1 = "#SerialVolCH1," & Set_VOLUME_db2value(ComboBox_Serial_Volume_CH1.Text)
                    sw.WriteLine(line1)

                    line1 = "#SerialRepeatCH1," & Set_REPEAT_times2value(ComboBox_Serial_Repeat_CH1.Text)
                    sw.WriteLine(line1)

                    End If
                Next

            End If


        End Using

        ' Delete playlist
        If File.Exists(PlaylistPath) Then
            ' The old playlist is deleted before the temp copy replaces it. An empty temp file,
            ' written when another tab is selected, would still replace it.
            File.Delete(PlaylistPath)

        End If
        ' Copy temp playlist
        File.Copy(playliststemp, PlaylistPath)

        '  Delete temp playlist
        If File.Exists(playliststemp) Then
            File.Delete(playliststemp)

        End If

    End Sub

End Class
