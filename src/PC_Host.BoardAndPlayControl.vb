' Drives the sound board from the PC host form by running an external console tool once for each
' command and reporting a non-zero exit code in an error box. Most board commands go through
' Command_S1V3F35x, which adds the shared "-d 351", the host interface and SPICLK to the command
' text; Tone_S1V3F35x builds the tone argument itself. The calls have to come in order: pick a
' Target SoundROM (this sets StartAddress), then Set SoundROM (this sets set_init), and only then
' do Play, Stop, Mute, Volume, Speed and Pitch reach the board. The preset path fills
' preset_SoundROM_Address, preset_SoundROM_Size, preset_KEYCODE and the preset Seq No lists from
' the ROM file and its playlist. Paired lookup tables turn the text shown in the UI into the
' values the board takes, and back.
Imports System.IO
Partial Public Class PC_Host
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays up to four tone steps in one run of the console tool and blocks the UI thread until
    ''' the tool exits. Each step is a frequency, a play time and a delay, all given as text, and
    ''' stderr is not captured, so a failure shows no message here.
    ''' </summary>
    Public Sub Tone_S1V3F35x(command As String, tonefre0 As String, playtime0 As String, delay0 As String, tonefre1 As String, playtime1 As String, delay1 As String, tonefre2 As String, playtime2 As String, delay2 As String, tonefre3 As String, playtime3 As String, delay3 As String, tonerep As String)
        Dim argument As String = ""
        Dim tone(4) As Int32
        Dim playtime(4) As Int32
        Dim delay(4) As Int32
        tone(0) = Int32.Parse(tonefre0)
        ' Dividing an Integer with "/" gives a Double, and assigning it to Int32 rounds to the
        ' nearest even whole number. So "250" becomes 25, "125" (12.5) becomes 12, and "135"
        ' (13.5) becomes 14. Int32.Parse throws FormatException on text that is empty or not a
        ' number.
        playtime(0) = Int32.Parse(playtime0) / 10
        delay(0) = Int32.Parse(delay0) / 10
        tone(1) = Int32.Parse(tonefre1)
        playtime(1) = Int32.Parse(playtime1) / 10
        delay(1) = Int32.Parse(delay1) / 10
        tone(2) = Int32.Parse(tonefre2)
        playtime(2) = Int32.Parse(playtime2) / 10
        delay(2) = Int32.Parse(delay2) / 10
        tone(3) = Int32.Parse(tonefre3)
        playtime(3) = Int32.Parse(playtime3) / 10
        delay(3) = Int32.Parse(delay3) / 10

        Dim rep As Integer
        ' The parse makes a repeat value that is not a number throw before the tool starts. The
        ' argument is built from the tonerep text, not from rep.
        rep = Int32.Parse(tonerep)


        ' For any command other than "play t" the argument stays empty, and the tool is started
        ' with no arguments.
        If (command = "play t") Then
            ' Builds " -d 351 -p play t f0 t0 d0 f1 t1 d1 f2 t2 d2 f3 t3 d3 rep -i "<host
            ' interface>" <SPICLK> ". Any quotes in the host-interface text are removed, and the
            ' text is then wrapped in quotes so that a name with spaces stays one argument.
            argument = String.Format(" {0} {1} {2} ", "-d 351", "-p " & "play t" & " " & tone(0) & " " & playtime(0) & " " & delay(0) & " " & tone(1) & " " & playtime(1) & " " & delay(1) & " " & tone(2) & " " & playtime(2) & " " & delay(2) & " " & tone(3) & " " & playtime(3) & " " & delay(3) & " " & tonerep, "-i """ & ComboBox_HostIF.Text.Replace("""", "") & """ " & SPICLK)

        End If


        Dim myprocess As New System.Diagnostics.Process()
        myprocess.StartInfo.FileName = "tools/play_console_s1v3f35x_rev2.exe"
        myprocess.StartInfo.Arguments = argument
        myprocess.StartInfo.CreateNoWindow = True
        myprocess.StartInfo.UseShellExecute = False
        myprocess.Start()
        myprocess.WaitForExit()
        myprocess.Dispose()

    End Sub

    ''' <summary>
    ''' Sends one command of the board (play s, stop, write, param, set, ...) through the console
    ''' tool, in the same form as Tone_S1V3F35x. A failed run is reported in an error box; the exit
    ''' code is returned, 0 when the board took the command.
    ''' </summary>
    Public Function Command_S1V3F35x(command As String) As Integer
        Using myprocess As New System.Diagnostics.Process()
            myprocess.StartInfo.FileName = "tools/play_console_s1v3f35x_rev2.exe"
            ' Uses the same argument layout as the tone command: " -d 351 -p <command> -i "<host
            ' interface>" <SPICLK> ". Quotes inside command itself, such as a quoted file path,
            ' are left as they are.
            myprocess.StartInfo.Arguments = String.Format(" {0} {1} {2} ", "-d 351", "-p " & command, "-i """ & ComboBox_HostIF.Text.Replace("""", "") & """ " & SPICLK)
            myprocess.StartInfo.CreateNoWindow = True
            myprocess.StartInfo.UseShellExecute = False
            myprocess.StartInfo.RedirectStandardError = True
            myprocess.Start()
            ' Stderr is read to the end before WaitForExit. If the tool filled the redirected pipe
            ' and no one was reading it, both sides would wait on each other forever.
            Dim message As String = myprocess.StandardError.ReadToEnd()
            myprocess.WaitForExit()
            If myprocess.ExitCode <> 0 Then
                MessageBox.Show("Error, " & message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' The exit code is read while the process is still inside the Using block. Once the
            ' block ends the object is disposed and ExitCode can no longer be read.
            Return myprocess.ExitCode
        End Using

    End Function

    ''' <summary>
    ''' SoundROM_Num is the slot index as text; VB converts it to a number where it indexes the
    ''' per-slot control arrays.
    ''' </summary>
    Private Sub ExeWriteSoundROM(ByVal SoundROM_Num As String)
        Write_SoundROM(TextBox_Serial_SoundROM(SoundROM_Num).Text, ComboBox_Serial_WriteAddress(SoundROM_Num).Text)
    End Sub

    ''' <summary>
    ''' Writes a SoundROM file into the sound flash at the address ("0x..."), as the serial slots,
    ''' the standalone STEP6 and the preset update do.
    ''' </summary>
    Private Sub Write_SoundROM(SoundROM As String, Address As String)
        ' Builds a command such as write "C:\roms\ROMImage_A.bin" 0x00100000, quoting the path so
        ' spaces are kept. The OK box shows only on exit code 0; failures are already reported by
        ' Command_S1V3F35x.
        If Command_S1V3F35x("write """ & SoundROM & """ " & Address) = 0 Then
            MessageBox.Show("SoundROM is written to " & Address, "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Writes a standalone parameter made by Create Parameter into embedded flash.
    ''' </summary>
    Private Sub Write_Parameter(Parameter As String)
        ' The file is checked first so a missing parameter gives a hint about STEP4 instead of a
        ' tool error.
        If File.Exists(Parameter) = False Then
            MessageBox.Show("Error, No Parameter,  Please Create Parameter (STEP4) first", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If Command_S1V3F35x("param """ & Parameter & """") = 0 Then
            MessageBox.Show("Parameter is written to Embedded Flash", "OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Button_PlayTone_Serial_Click(sender As Object, e As EventArgs) Handles Button_PlayTone_Serial.Click
        ' Each of the four rows gives a frequency, a time and an interval taken from the combo
        ' boxes as typed. The repeat text goes through Set_REPEAT_times2value, so a listed repeat
        ' entry is sent as its value and any other text is sent as it is.
        Tone_S1V3F35x("play t", ComboBoxSerialFrequency(0).Text, ComboBoxSerialTime(0).Text, ComboBoxSerialInterval(0).Text,
                      ComboBoxSerialFrequency(1).Text, ComboBoxSerialTime(1).Text, ComboBoxSerialInterval(1).Text,
                      ComboBoxSerialFrequency(2).Text, ComboBoxSerialTime(2).Text, ComboBoxSerialInterval(2).Text,
                      ComboBoxSerialFrequency(3).Text, ComboBoxSerialTime(3).Text, ComboBoxSerialInterval(3).Text,
                      Set_REPEAT_times2value(ComboBox_Serial0_rep.Text))
    End Sub

    ''' <summary>
    ''' Target SoundROM: the chosen slot is played from its write address, and its playlist fills
    ''' the settings and the Seq No lists.
    ''' </summary>
    Private Sub ComboBox_PlayAddress_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_PlayAddress.SelectedIndexChanged
        ' The Integer SelectedIndex becomes text here. It is turned back into a number wherever it
        ' indexes the slot control arrays.
        Dim SoundROM_Num As String = ComboBox_PlayAddress.SelectedIndex
        If TextBox_Serial_SoundROM(SoundROM_Num).Text = "" Then
            MessageBox.Show("No SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' When the slot is empty the handler leaves before StartAddress is updated, so
            ' StartAddress still holds the last slot picked.
            Exit Sub
        End If
        Set_Text_to_Tool(SoundROM_Num)
        ' Button_Set_SoundROM_Click reads StartAddress later, so Set SoundROM uses the address of
        ' the last slot picked here that had a SoundROM.
        StartAddress = ComboBox_Serial_WriteAddress(SoundROM_Num).Text
    End Sub

    Private Sub Button_Set_SoundROM_Click(sender As Object, e As EventArgs) Handles Button_Set_SoundROM.Click
        If TOPEmpty_Check() = "1" Then
            Exit Sub
        End If
        ' OrElse checks SelectedIndex < 0 first, so the slot arrays are never indexed with -1 when
        ' nothing is selected.
        If ComboBox_PlayAddress.SelectedIndex < 0 OrElse TextBox_Serial_SoundROM(ComboBox_PlayAddress.SelectedIndex).Text = "" Then
            MessageBox.Show("No SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The address comes from StartAddress, which the Target SoundROM handler set. The size
        ' comes from the slot that is selected now.
        Set_SoundROM(StartAddress, TextBox_Serial_Size(ComboBox_PlayAddress.SelectedIndex).Text)
    End Sub

    ''' <summary>
    ''' Reads the preset ROM's size, KEYCODE and Seq No lists, then sets it on the board.
    ''' </summary>
    Private Sub Button_Set_SoundROM_Preset_Click(sender As Object, e As EventArgs) Handles Button_Set_SoundROM_Preset.Click
        If TOPEmpty_Check() = "1" Then
            Exit Sub
        End If
        ' An empty result ends the handler without sending anything to the board.
        Dim preset_ROM As String = Get_PresetROM()
        If preset_ROM = "" Then
            Exit Sub
        End If
        ' Get_ROMinfo sets the shared SoundROMSize from the file length, and that size is copied
        ' into preset_SoundROM_Size just below.
        Get_ROMinfo(preset_ROM)
        ' The preset ROM is always set at address zero, unlike the serial slots, which use their
        ' own write address.
        preset_SoundROM_Address = "0x00000000"
        preset_SoundROM_Size = SoundROMSize
        ' The playlist path comes from the ROM path, for example ...\ROMImage_A.bin becomes
        ' ...\PlayList_A.txt. ReadAllLines throws if that file does not exist.
        For Each s As String In File.ReadAllLines(preset_ROM.Replace("ROMImage", "PlayList").Replace(".bin", ".txt"))
            ' A key may appear anywhere in the line, and the value is the field after the first
            ' comma. For example, "PLAY_LIST_CH0,1/4/7" fills the CH0 list with 1, 4 and 7, and
            ' "KEYCODE,<code>" stores <code>.
            If s.IndexOf("KEYCODE,") >= 0 Then
                preset_KEYCODE = s.Split(",")(1)
            ElseIf s.IndexOf("PLAY_LIST_CH0,") >= 0 Then
                ComboBox_Preset_Serial_SeqNo_CH0.Items.Clear()
                ComboBox_Preset_Serial_SeqNo_CH0.Items.AddRange(s.Split(",")(1).Split("/"))
            ElseIf s.IndexOf("PLAY_LIST_CH1,") >= 0 Then
                ComboBox_Preset_Serial_SeqNo_CH1.Items.Clear()
                ComboBox_Preset_Serial_SeqNo_CH1.Items.AddRange(s.Split(",")(1).Split("/"))
            End If
        Next
        Set_SoundROM(preset_SoundROM_Address, preset_SoundROM_Size)
    End Sub

    ''' <summary>
    ''' Sends the SoundROM's start address and size with the STEP1 output settings. Play, Stop,
    ''' Mute, Volume, Speed and Pitch reach the board only once this has gone through.
    ''' </summary>
    Private Sub Set_SoundROM(SoundROM_Address As String, SoundROM_Size As String)
        ' The four STEP1 settings are each quoted so that values with spaces, such as "Buzzer
        ' DAC", stay single arguments. The address and the size are not quoted.
        If Command_S1V3F35x("set " & SoundROM_Address & " " & SoundROM_Size & " """ & ComboBox_SoundMode.Text & """ """ & ComboBox_DACMode.Text & """ """ & ComboBox_BuzzerOutput.Text & """ """ & ComboBox_PiezoPowerSupply.Text & """") = 0 Then
            ' set_init is set only on success, and nothing in this part clears it. A later failed
            ' Set SoundROM leaves the earlier success in effect.
            set_init = 1
        End If
    End Sub

    Private Sub Button_Set_KEYCODE_Click(sender As Object, e As EventArgs) Handles Button_Set_KEYCODE.Click
        Dim KEYCODE As String = ""
        ' With no Target SoundROM picked, KEYCODE stays empty and Set_KEYCODE shows "No KEYCODE".
        If ComboBox_PlayAddress.SelectedIndex >= 0 Then
            KEYCODE = TextBox_KEYCODE(ComboBox_PlayAddress.SelectedIndex).Text
        End If
        Set_KEYCODE(KEYCODE)
    End Sub

    Private Sub Button_set_Preset_KEYCODE_Click(sender As Object, e As EventArgs) Handles Button_set_Preset_KEYCODE.Click
        ' preset_KEYCODE is filled by the preset Set SoundROM handler. If that handler has not
        ' run, or found no KEYCODE line, it is whatever value the field held before.
        Set_KEYCODE(preset_KEYCODE)
    End Sub

    Private Sub Set_KEYCODE(KEYCODE As String)
        If KEYCODE = "" Then
            MessageBox.Show("No KEYCODE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The exit code is not checked here; Command_S1V3F35x already shows any failure.
        Command_S1V3F35x("keycode " & KEYCODE)
    End Sub

    ''' <summary>
    ''' Returns "1", after a warning, while no Set SoundROM has gone through.
    ''' </summary>
    Private Function SetSoundROM_Check() As String
        ' set_init is compared with the text "1" and is set to the number 1 by Set_SoundROM. VB's
        ' implicit conversion makes the two match.
        If set_init <> "1" Then
            MessageBox.Show("Please Set SoundROM", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return "1"
        End If
        Return "0"
    End Function

    ''' <summary>
    ''' The Play, Stop and Mute buttons' Tags are 0 and 1 for serial CH0 and CH1, 2 and 3 for preset
    ''' CH0 and CH1; the channel sent is the Tag Mod 2.
    ''' </summary>
    Private Sub button_Play_Click(sender As Object, e As EventArgs) Handles button_Play_CH0.Click, button_Play_CH1.Click, button_Preset_Play_CH0.Click, button_Preset_Play_CH1.Click
        Dim clicked_button As Button = sender
        ' The two arrays are indexed by the button's Tag. Tags 0 and 1 pick the serial CH0 and CH1
        ' boxes, and 2 and 3 pick the preset boxes.
        Dim SeqNo() As ComboBox = {ComboBox_Serial_SeqNo_CH0, ComboBox_Serial_SeqNo_CH1, ComboBox_Preset_Serial_SeqNo_CH0, ComboBox_Preset_Serial_SeqNo_CH1}
        Dim Repeat() As ComboBox = {ComboBox_Serial_Repeat_CH0, ComboBox_Serial_Repeat_CH1, ComboBox_Preset_Serial_Repeat_CH0, ComboBox_Preset_Serial_Repeat_CH1}
        If SetSoundROM_Check() = "1" Then
            Exit Sub
        End If
        If SeqNo(clicked_button.Tag).Text = "" Then
            MessageBox.Show("Please Set Seq No", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Sends "play s <channel> <seq no> <repeat value>". For example, the preset CH1 button
        ' (Tag 3) sends channel 3 Mod 2 = 1, with the preset CH1 Seq No and Repeat.
        Command_S1V3F35x("play s " & (clicked_button.Tag Mod 2) & " " & SeqNo(clicked_button.Tag).Text & " " & Set_REPEAT_times2value(Repeat(clicked_button.Tag).Text))
    End Sub

    Private Sub button_Stop_Click(sender As Object, e As EventArgs) Handles button_Stop_CH0.Click, button_Stop_CH1.Click, button_Preset_Stop_CH0.Click, button_Preset_Stop_CH1.Click
        Dim clicked_button As Button = sender
        If SetSoundROM_Check() = "0" Then
            ' Stop and Mute do not check Seq No, because they need only the channel taken from the
            ' Tag.
            Command_S1V3F35x("stop " & (clicked_button.Tag Mod 2))
        End If
    End Sub

    Private Sub button_Mute_Click(sender As Object, e As EventArgs) Handles button_Mute_CH0.Click, button_Mute_CH1.Click, button_Preset_Mute_CH0.Click, button_Preset_Mute_CH1.Click
        Dim clicked_button As Button = sender
        If SetSoundROM_Check() = "0" Then
            Command_S1V3F35x("mute " & (clicked_button.Tag Mod 2))
        End If
    End Sub

    ''' <summary>
    ''' Volume, Speed and Pitch changes reach the board once a Set SoundROM has gone through; before
    ''' that (the load, a Browse, a tab change) nothing is sent.
    ''' </summary>
    Private Sub ComboBox_Volume_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Serial_Volume_CH0.SelectedIndexChanged, ComboBox_Serial_Volume_CH1.SelectedIndexChanged, ComboBox_Preset_Serial_Volume_CH0.SelectedIndexChanged
        If set_init = "1" Then
            ' Only the serial CH1 box maps to channel 1; every other handled box, the preset CH0
            ' included, sends channel 0. The dB text is turned into a register value, and text not
            ' in the table becomes "0x7E".
            Command_S1V3F35x("volume " & If(sender Is ComboBox_Serial_Volume_CH1, 1, 0) & " " & Set_VOLUME_db2value(sender.Text))
        End If
    End Sub

    Private Sub ComboBox_Speed_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Serial_Speed.SelectedIndexChanged, ComboBox_Preset_Serial_Speed.SelectedIndexChanged
        If set_init = "1" Then
            ' Speed and Pitch have no channel argument, so the serial and preset boxes both send
            ' the same global command.
            Command_S1V3F35x("speed " & Set_SPEED_percent2value(sender.Text))
        End If
    End Sub

    Private Sub ComboBox_Pitch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Serial_Pitch.SelectedIndexChanged, ComboBox_Preset_Serial_Pitch.SelectedIndexChanged
        If set_init = "1" Then
            Command_S1V3F35x("pitch " & Set_PITCH_percent2value(sender.Text))
        End If
    End Sub

    ''-------------------------------------------------------------------
    ''Set Volume value to decible

    ' -------------------------------------------------------------------
    Public Function Set_VOLUME_value2db(volume_description_in As String) As String
        ' Looks the value up in volume_value and returns the dB text at the same index. There is
        ' no Exit For, so if a value appears twice the last match wins. A value that is not found
        ' returns "- 0.5db".
        Dim volume_out_temp As String
        volume_out_temp = "- 0.5db"
        For x = 0 To 29 'value 0x7E;0x7D ~ 0x00
            If volume_description_in = volume_value(x) Then
                volume_out_temp = volume_db(x)
            End If

        Next x

        Return volume_out_temp

    End Function
    ''' <summary>
    ''' This is the reverse lookup, dB text to value, and it defaults to "0x7E". A dB text that is
    ''' not in volume_db is therefore sent as "0x7E".
    ''' </summary>
    Public Function Set_VOLUME_db2value(volume_value_in As String) As String
        Dim volume_out_temp As String
        volume_out_temp = "0x7E"
        For x = 0 To 29 'value 0x7E;0x7D ~ 0x00
            If volume_value_in = volume_db(x) Then
                volume_out_temp = volume_value(x)
            End If

        Next x

        Return volume_out_temp

    End Function

    'volume differences

    Public Function Set_DIFFVOLUME_value2db(volume_description_in As String) As String
        ' Works like the volume lookup, but over the 13-entry difference tables, defaulting to "
        ' 0db" and "0x00". The leading space in the default is part of the text that is compared.
        Dim volume_out_temp As String
        volume_out_temp = " 0db"
        For x = 0 To 12
            If volume_description_in = diffvolume_value(x) Then
                volume_out_temp = diffvolume_db(x)
            End If

        Next x

        Return volume_out_temp

    End Function
    Public Function Set_DIFFVOLUME_db2value(volume_value_in As String) As String
        Dim volume_out_temp As String
        volume_out_temp = "0x00"
        For x = 0 To 12
            If volume_value_in = diffvolume_db(x) Then
                volume_out_temp = diffvolume_value(x)
            End If

        Next x

        Return volume_out_temp

    End Function


    ' Speed speed_percent()  speed_value() 

    Public Function Set_SPEED_value2percent(speed_description_in As String) As String
        ' Unlike the volume lookups, the default is the input itself. Text not found in the
        ' 12-entry table passes through unchanged, so a raw value can be typed in directly.
        Dim speed_out_temp As String
        speed_out_temp = speed_description_in
        For x = 0 To 11
            If speed_description_in = speed_value(x) Then
                speed_out_temp = speed_percent(x)
            End If
        Next x

        Return speed_out_temp

    End Function

    Public Function Set_SPEED_percent2value(speed_value_in As String) As String

        Dim speed_out_temp As String
        speed_out_temp = speed_value_in
        For x = 0 To 11
            If speed_value_in = speed_percent(x) Then
                speed_out_temp = speed_value(x)
            End If
        Next x

        Return speed_out_temp

    End Function


    ' Pitch pitch_percent()  pitch_value() 

    Public Function Set_PITCH_value2percent(pitch_description_in As String) As String

        Dim pitch_out_temp As String
        ' Works like the speed lookup: a 12-entry table, and a value that is not found is passed
        ' through unchanged.
        pitch_out_temp = pitch_description_in
        For x = 0 To 11
            If pitch_description_in = pitch_value(x) Then
                pitch_out_temp = pitch_percent(x)
            End If
        Next x

        Return pitch_out_temp

    End Function

    Public Function Set_PITCH_percent2value(pitch_value_in As String) As String

        Dim pitch_out_temp As String
        pitch_out_temp = pitch_value_in
        For x = 0 To 11
            If pitch_value_in = pitch_percent(x) Then
                pitch_out_temp = pitch_value(x)
            End If
        Next x

        Return pitch_out_temp

    End Function


    '------------------------------------------------------
    ' Convert Repeat between times and value 
    Public Function Set_REPEAT_value2times(repeat_description_in As String) As String
        Dim repeat_times_out_temp As String
        ' Goes over 16 repeat entries, and a value that is not found is returned as it is.
        repeat_times_out_temp = repeat_description_in
        For x = 0 To 15
            If repeat_description_in = repeat_value(x) Then
                repeat_times_out_temp = repeat_list(x)
            End If
        Next x
        Return repeat_times_out_temp

    End Function


    Public Function Set_REPEAT_times2value(repeat_value_in As String) As String
        Dim repeat_value_out_temp As String
        ' The tone and play commands send the result of this lookup, so a repeat text that is not
        ' in repeat_list is sent as typed.
        repeat_value_out_temp = repeat_value_in
        For x = 0 To 15
            If repeat_value_in = repeat_list(x) Then
                repeat_value_out_temp = repeat_value(x)
            End If
        Next x
        Return repeat_value_out_temp

    End Function

    Public Function Set_TONE_value2name(tone_description_in As String) As String
        Dim TONE_name_out_temp As String
        TONE_name_out_temp = tone_description_in
        ' Three tone entries are looked up, and then the single standalone-stop pair is checked
        ' last. If the input is in both tables, the stop name wins.
        For x = 0 To 2
            If tone_description_in = tone_value(x) Then
                TONE_name_out_temp = tone_name(x)
            End If
        Next x
        If (tone_description_in = StandaloneStop_value(0)) Then
            TONE_name_out_temp = StandaloneStop_name(0)
        End If

        Return TONE_name_out_temp

    End Function


    Public Function Set_TONE_name2value(tone_value_in As String) As String
        Dim TONE_value_out_temp As String
        TONE_value_out_temp = tone_value_in
        For x = 0 To 2
            If tone_value_in = tone_name(x) Then
                TONE_value_out_temp = tone_value(x)
            End If
        Next x

        ' The standalone-stop pair is checked after the tone table, so a match here replaces any
        ' tone match.
        If (tone_value_in = StandaloneStop_name(0)) Then
            TONE_value_out_temp = StandaloneStop_value(0)
        End If

        Return TONE_value_out_temp

    End Function

    '-----------------------------------------------------
    Private Function CheckSaved_or_NOT(SoundROM_Num As String)

        ' Returns "1" at the first saved setting that differs from its control, after warning that
        ' the file should be saved. Returns "0" when all the settings match.
        Dim Check_out As String = "0" 'NO Empty Data
        ' Reads the slot's playlist, whose path comes from the ROM path the same way as in the
        ' preset handler. If the playlist is missing, ReadAllLines throws.
        Dim allLines As String() = File.ReadAllLines(TextBox_Serial_SoundROM(SoundROM_Num).Text.Replace("ROMImage", "PlayList").Replace(".bin", ".txt"))
        For Each line As String In allLines
            ' Each line goes into the first branch whose key it contains, and only the text after
            ' the first comma is compared. For example, "#Product,ABC" is checked against
            ' ComboBox_Product.Text = "ABC".
            If (line.IndexOf("#Product,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_Product.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#HostInterface,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_HostIF.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#SoundMode,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_SoundMode.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#SoundFlash,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_SoundFlash.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#SoundMode,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_SoundMode.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#DACMode,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_DACMode.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#BuzzerOutput,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_BuzzerOutput.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#BuzzerPower,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_PiezoPowerSupply.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#Serial_Comment,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (TextBox_Comment.Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#WriteAddress" & SoundROM_Num & ",") >= 0) Then
                Dim words As String() = line.Split(",")
                If (ComboBox_Serial_WriteAddress(SoundROM_Num).Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            ElseIf (line.IndexOf("#CommentAdd" & SoundROM_Num & ",") >= 0) Then
                Dim words As String() = line.Split(",")
                If (TextBox_comment_add(SoundROM_Num).Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If

            ElseIf (line.IndexOf("KEYCODE,") >= 0) Then
                Dim words As String() = line.Split(",")
                If (TextBox_KEYCODE(SoundROM_Num).Text <> words(1)) Then
                    MessageBox.Show("Please Save before Execute", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Check_out = "1" 'EMPTY Data
                    Exit For
                End If
            End If


        Next line
        Return Check_out
    End Function

    Private Function TOPEmpty_Check() As String
        Dim TOPEmpty_Check_out As String = "0" 'NO Empty Data
        ' The ElseIf chain reports only the first empty field among the five settings, in the
        ' order Product, Host Interface, Sound Mode, Sound Flash, DAC Mode.
        If (ComboBox_Product.Text = "") Then
            MessageBox.Show("Please Set Product", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TOPEmpty_Check_out = "1" 'EMPTY Data
        ElseIf (ComboBox_HostIF.Text = "") Then
            MessageBox.Show("Please Set Host Interface", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TOPEmpty_Check_out = "1" 'EMPTY Data
        ElseIf (ComboBox_SoundMode.Text = "") Then
            MessageBox.Show("Please Set Sound Mode", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TOPEmpty_Check_out = "1" 'EMPTY Data
        ElseIf (ComboBox_SoundFlash.Text = "") Then
            MessageBox.Show("Please Set Sound Flash", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TOPEmpty_Check_out = "1" 'EMPTY Data
        ElseIf (ComboBox_DACMode.Text = "") Then
            MessageBox.Show("Please Set DAC Mode", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TOPEmpty_Check_out = "1" 'EMPTY Data
        End If

        ' The name tables are filled again on every call, before the two checks below compare
        ' against them.
        SoundMode_list(0) = "Speaker"
        SoundMode_list(1) = "ElectroMagneticBuzzer"
        SoundMode_list(2) = "PiezoBuzzer"
        SoundMode_list(3) = "Other"
        DACMode_list(0) = "Speaker DAC"
        DACMode_list(1) = "Buzzer DAC"
        DACMode_list(2) = "Fully Defferential DAC"
        BuzzerOutput_list(0) = "2pin"
        BuzzerOutput_list(1) = "4pin"
        PiezoPowerSupply_list(0) = "Internal"
        PiezoPowerSupply_list(1) = "External"


        ' These two checks run after the chain and do not depend on it. If Product is empty and
        ' the mode is PiezoBuzzer with no power supply chosen, two warnings appear in a row.
        If ComboBox_SoundMode.Text = SoundMode_list(1) AndAlso ComboBox_BuzzerOutput.Text = "" Then
            MessageBox.Show("Please Set Buzzer OutPut(2pin/4pin)", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TOPEmpty_Check_out = "1" 'EMPTY Data
        End If


        If ComboBox_SoundMode.Text = SoundMode_list(2) AndAlso ComboBox_PiezoPowerSupply.Text = "" Then
            MessageBox.Show("Please Set Power Supply(to Piezo Buzzer internal/external)", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TOPEmpty_Check_out = "1" 'EMPTY Data
        End If


        Return TOPEmpty_Check_out

    End Function


    '----------------------------------
    Public Sub Get_ROMinfo(SoundROM As String)
        ' Reads the whole ROM image into memory. SoundROMSize is the file length, which the preset
        ' path later sends as the size.
        Dim fs As New IO.FileStream(SoundROM, IO.FileMode.Open, IO.FileAccess.Read)
        Dim rdata(fs.Length - 1) As Byte
        SoundROMSize = fs.Length
        fs.Read(rdata, 0, rdata.Length)

        ' Reads a trailer of Int32 values at the end of the file, in the machine's byte order. In
        ' a 1000-byte file the timestamp is at 996, the sentence count at 992, the fixed code at
        ' 980 and the phrase count at 976. The timestamp is taken as Unix seconds and shown in
        ' local time. A file shorter than 24 bytes makes BitConverter throw.
        Dim dt As DateTimeOffset = DateTimeOffset.FromUnixTimeSeconds(BitConverter.ToInt32(rdata, rdata.Length - 4)).ToLocalTime()
        TimeStamp = dt.ToString("yyyy/MM/dd HH:mm:ss")
        NumOfSentence = BitConverter.ToInt32(rdata, rdata.Length - 8) ' Sentence
        NumOfPhrase = BitConverter.ToInt32(rdata, rdata.Length - 24) ' Phrase
        FixedCode = BitConverter.ToInt32(rdata, rdata.Length - 20) ' Fixed Code


        fs.Close()

    End Sub

    ''' <summary>
    ''' Draws each tab by hand. The selected tab gets a navy background with white text, and the
    ''' others get the control color with black text. The text is centered and moved 6 pixels down
    ''' inside the tab bounds.
    ''' </summary>
    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim g As Graphics = e.Graphics
        Dim backBrush, foreBrush As Brush
        If (TabControl1.SelectedIndex = e.Index) Then
            ' If selected
            backBrush = New SolidBrush(Color.Navy)
            foreBrush = New SolidBrush(Color.White)
        Else
            ' If not selected
            backBrush = New SolidBrush(SystemColors.Control)
            foreBrush = New SolidBrush(Color.Black)
        End If

        g.FillRectangle(backBrush, e.Bounds)

        Dim sf As New StringFormat()
        Dim r As New RectangleF(e.Bounds.X, e.Bounds.Y + 6, e.Bounds.Width, e.Bounds.Height)
        sf.Alignment = StringAlignment.Center
        g.DrawString(TabControl1.TabPages(e.Index).Text, TabControl1.Font, foreBrush, r, sf)
        ' New brushes and a new StringFormat are made on every draw, so they are disposed here to
        ' release their GDI resources.
        backBrush.Dispose()
        foreBrush.Dispose()
        sf.Dispose()
    End Sub

    Private Function Button_Up3db_CH0_Click(gain As String) As String
        Dim gain_new As String
        ' Returns the entry six places after the gain in volume_value, or volume_value(0) when no
        ' gain in the first 29 entries matches.
        gain_new = volume_value(0)

        For i = 0 To 28
            If (gain = volume_value(i)) Then
                gain_new = volume_value(i + 6)
            End If
        Next
        Return gain_new
    End Function
    Private Sub Button_Up3db_CH0_Click(sender As Object, e As EventArgs) Handles Button_Up3db_CH0.Click
        ' Setting Text to an item of the list selects that item, which raises the volume handler
        ' and sends the new volume once set_init is "1".
        ComboBox_Serial_Volume_CH0.Text = Increase3db(ComboBox_Serial_Volume_CH0.Text)
    End Sub

    ''************************************* 
    Private Sub Button_Down3db_CH0_Click(sender As Object, e As EventArgs) Handles Button_Down3db_CH0.Click

        ComboBox_Serial_Volume_CH0.Text = Decrease3db(ComboBox_Serial_Volume_CH0.Text)
    End Sub

    Private Sub Button_Up3db_CH1_Click(sender As Object, e As EventArgs) Handles Button_Up3db_CH1.Click


        ComboBox_Serial_Volume_CH1.Text = Increase3db(ComboBox_Serial_Volume_CH1.Text)

    End Sub

    Private Sub Button_Down3db_CH1_Click(sender As Object, e As EventArgs) Handles Button_Down3db_CH1.Click

        ComboBox_Serial_Volume_CH1.Text = Decrease3db(ComboBox_Serial_Volume_CH1.Text)

    End Sub

    Private Sub Button_Preset_Up3db_CH0_Click(sender As Object, e As EventArgs) Handles Button_Preset_Up3db_CH0.Click


        ComboBox_Preset_Serial_Volume_CH0.Text = Increase3db(ComboBox_Preset_Serial_Volume_CH0.Text)
    End Sub

    Private Sub Button_Preset_Down3db_CH0_Click(sender As Object, e As EventArgs) Handles Button_Preset_Down3db_CH0.Click

        ComboBox_Preset_Serial_Volume_CH0.Text = Decrease3db(ComboBox_Preset_Serial_Volume_CH0.Text)

    End Sub

    Private Sub Button_Preset_Up3db_CH1_Click(sender As Object, e As EventArgs) Handles Button_Preset_Up3db_CH1.Click


        ComboBox_Preset_Serial_Volume_CH1.Text = Increase3db(ComboBox_Preset_Serial_Volume_CH1.Text)

    End Sub

    Private Sub Button_Preset_Down3db_CH1_Click(sender As Object, e As EventArgs) Handles Button_Preset_Down3db_CH1.Click

        ComboBox_Preset_Serial_Volume_CH1.Text = Decrease3db(ComboBox_Preset_Serial_Volume_CH1.Text)

    End Sub

    ''' <summary>
    ''' Moves one entry toward index 0 of volume_db, the top of the range, and stops there. For
    ''' example, index 5 gives index 4, and indices 1 and 0 both give index 0. A gain not found
    ''' among the first 29 entries returns "0".
    ''' </summary>
    Private Function Increase3db(gain As String) As String
        Dim gain_new As String
        gain_new = 0

        For i = 0 To 28
            If (gain = volume_db(i)) Then
                If (i - 1 > 0) Then
                    gain_new = volume_db(i - 1)
                Else
                    gain_new = volume_db(0)
                End If
            End If
        Next
        Return gain_new
    End Function
    ''' <summary>
    ''' Moves one entry toward the end of volume_db and stops at index 28. For example, index 27
    ''' gives 28, and index 28 stays at 28. A gain not found returns "0", as in Increase3db.
    ''' </summary>
    Private Function Decrease3db(gain As String) As String
        Dim gain_new As String
        gain_new = 0

        For i = 0 To 28
            If (gain = volume_db(i)) Then
                If (i + 1 < 28) Then
                    gain_new = volume_db(i + 1)
                Else
                    gain_new = volume_db(28)
                End If
            End If
        Next
        Return gain_new
    End Function

    Private Sub ComboBoxFrequency_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxFrequency3_3.KeyPress, ComboBoxFrequency3_2.KeyPress, ComboBoxFrequency3_1.KeyPress, ComboBoxFrequency3_0.KeyPress, ComboBoxFrequency2_3.KeyPress, ComboBoxFrequency2_2.KeyPress, ComboBoxFrequency2_1.KeyPress, ComboBoxFrequency2_0.KeyPress, ComboBoxFrequency1_3.KeyPress, ComboBoxFrequency1_2.KeyPress, ComboBoxFrequency1_1.KeyPress, ComboBoxFrequency1_0.KeyPress
        ' Only the digits 0 to 9 are accepted as typed characters; control keys such as Backspace
        ' still edit the box. The frequency range is checked when focus leaves the box.
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the typed frequency when focus leaves the box. Text that is empty, or too large for
    ''' Int16 (over 32767), fails the parse and counts as 0, so "40000" is rejected as well.
    ''' </summary>
    Private Sub ComboBoxFrequency_LostFocus(sender As Object, e As EventArgs) Handles ComboBoxFrequency3_3.LostFocus, ComboBoxFrequency3_2.LostFocus, ComboBoxFrequency3_1.LostFocus, ComboBoxFrequency3_0.LostFocus, ComboBoxFrequency2_3.LostFocus, ComboBoxFrequency2_2.LostFocus, ComboBoxFrequency2_1.LostFocus, ComboBoxFrequency2_0.LostFocus, ComboBoxFrequency1_3.LostFocus, ComboBoxFrequency1_2.LostFocus, ComboBoxFrequency1_1.LostFocus, ComboBoxFrequency1_0.LostFocus
        Dim cb As ComboBox
        Dim value As Int16
        cb = sender
        If Not Int16.TryParse(cb.Text, value) Then
            value = 0
        End If

        ' Out of range means below 31 or above 16000. For example, "30" turns the box orange-red
        ' and shows a warning. The color stays until a valid value is entered and focus leaves the
        ' box again.
        If value < 31 Or value > 16000 Then
            cb.BackColor = System.Drawing.Color.OrangeRed
            MessageBox.Show("Tone Frequency must be 31 to 16000Hz)", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        cb.BackColor = SystemColors.Window
    End Sub

    Private Sub ComboBox_Serial0_Tone0_LostFocus(sender As Object, e As EventArgs) Handles ComboBox_Serial0_Tone0.LostFocus
    End Sub

End Class
