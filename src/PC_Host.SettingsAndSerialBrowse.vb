' Loads settings into the PC_Host form's controls and lets the user pick a sound ROM for one of
' the serial slots. Switching tabs reloads host, product and sound options from tools/config.ini
' (Standalone_ or Serial_ keys) or applies fixed Preset Demo values. The selection handlers then
' narrow the dependent controls: DAC modes, buzzer and piezo fields, write addresses and pitch
' controls. Browse_Serial_Project and Set_Text_to_Tool both read the PlayList_*.txt file that sits
' beside a ROMImage_*.bin and copy its "key,value" lines into the controls. Setting a combo box's
' Text to one of its items can select it and so re-run these handlers, which makes the order of
' lines in those files matter.
Imports System.Runtime.InteropServices
Imports System.IO

Partial Public Class PC_Host
    Inherits System.Windows.Forms.Form

#Region "InstanceVariables_Memeber"


#End Region

    ''' <summary>
    ''' Picks a settings source from the selected tab's caption: fixed values for "Preset Demo",
    ''' Standalone_ keys for "Standalone", and Serial_ keys for any other caption.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        If TabControl1.SelectedTab.Text = "Preset Demo" Then

            ' Preset Demo fixes the flash to the second SoundFlash_list entry and locks the combo
            ' box so the user cannot change it; the other tabs unlock it again.
            ComboBox_SoundFlash.Text = SoundFlash_list(1)
            ComboBox_SoundFlash.Enabled = False

            ComboBox_HostIF.Text = HostIF_list(0)

            TextBox_Comment.Text = ""

            ' Exits early so the preset values are not overwritten by the config file.
            Exit Sub

        ElseIf TabControl1.SelectedTab.Text = "Standalone" Then

            ' Sets the host interface first; a Standalone_HostInterface line in the config file
            ' still overrides it below.
            ComboBox_HostIF.Text = HostIF_list(3)

            ComboBox_SoundFlash.Enabled = True
            ComboBox_HostIF.Enabled = True

            ' The path is relative, so it resolves against the process's current directory. The
            ' copy runs only when the file is missing, which seeds it from config_default.ini.
            Dim config_path As String = "tools/config.ini"
            If Not File.Exists(config_path) Then
                File.Copy("config_default.ini", config_path, True)
            End If
            Dim config As String() = File.ReadAllLines(config_path)
            For Each s As String In config

                ' Each line is tested by substring, so a key can sit anywhere in the line, and the
                ' first matching branch wins. A later line with the same key overwrites an earlier
                ' one. Because every key ends in a comma, Split always gives at least two parts,
                ' so a(1) exists. A value that itself contains a comma is cut at that comma.
                If s.IndexOf("Standalone_Product,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Product.Text = a(1)

                ElseIf s.IndexOf("Standalone_HostInterface,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_HostIF.Text = a(1)

                ElseIf s.IndexOf("Standalone_SoundFlash,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_SoundFlash.Text = a(1)

                ElseIf s.IndexOf("Standalone_SoundMode,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_SoundMode.Text = a(1)

                ElseIf s.IndexOf("Standalone_DACMode,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_DACMode.Text = a(1)

                ElseIf s.IndexOf("Standalone_BuzzerOutput,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_BuzzerOutput.Text = a(1)

                ElseIf s.IndexOf("Standalone_BuzzerPower,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_PiezoPowerSupply.Text = a(1)


                ElseIf s.IndexOf("Standalone_Comment,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    TextBox_Comment.Text = a(1)

                ElseIf s.IndexOf("Standalone_ROMComment,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    TextBox_Standalone_ROMcomment.Text = a(1)


                End If

            Next


        Else

            ' Every tab other than the two above, such as the serial tab, uses host interface
            ' entry 0 and the Serial_ keys. This key set has no ROM-comment entry.
            ComboBox_HostIF.Text = HostIF_list(0)

            ComboBox_SoundFlash.Enabled = True
            ComboBox_HostIF.Enabled = True

            Dim config_path As String = "tools/config.ini"
            If Not File.Exists(config_path) Then
                File.Copy("config_default.ini", config_path, True)
            End If
            Dim config As String() = File.ReadAllLines(config_path)
            For Each s As String In config

                If s.IndexOf("Serial_Product,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Product.Text = a(1)

                ElseIf s.IndexOf("Serial_HostInterface,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_HostIF.Text = a(1)

                ElseIf s.IndexOf("Serial_SoundFlash,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_SoundFlash.Text = a(1)

                ElseIf s.IndexOf("Serial_SoundMode,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_SoundMode.Text = a(1)

                ElseIf s.IndexOf("Serial_DACMode,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_DACMode.Text = a(1)

                ElseIf s.IndexOf("Serial_BuzzerOutput,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_BuzzerOutput.Text = a(1)

                ElseIf s.IndexOf("Serial_BuzzerPower,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_PiezoPowerSupply.Text = a(1)

                ElseIf s.IndexOf("Serial_Comment,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    TextBox_Comment.Text = a(1)

                End If

            Next
        End If

    End Sub

#Region "ComboBox_SelectedIndexChanged"

    ''' <summary>
    ''' Only the second Product_list entry greys the pitch controls. TextBox_Pitch is only
    ''' recoloured, not disabled, and ComboBox_Serial_Pitch is only enabled or disabled, not
    ''' recoloured.
    ''' </summary>
    Private Sub ComboBox_Product_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Product.SelectedIndexChanged

        If ComboBox_Product.Text = Product_list(1) Then

            TextBox_Pitch.ForeColor = Color.Gray
            ComboBox_Serial_Pitch.Enabled = False
            ComboBox_Preset_Serial_Pitch.ForeColor = Color.Gray
            ComboBox_Preset_Serial_Pitch.Enabled = False
            ComboBox_Standalone_Pitch0.ForeColor = Color.Gray
            ComboBox_Standalone_Pitch0.Enabled = False

        Else

            TextBox_Pitch.ForeColor = SystemColors.WindowText
            ComboBox_Serial_Pitch.Enabled = True
            ComboBox_Preset_Serial_Pitch.ForeColor = SystemColors.WindowText
            ComboBox_Preset_Serial_Pitch.Enabled = True
            ComboBox_Standalone_Pitch0.ForeColor = SystemColors.WindowText
            ComboBox_Standalone_Pitch0.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Host interface entries 1 and 2 are rejected and reset to entry 0. Entry 3 and all other
    ''' values pass through unchanged.
    ''' </summary>
    Private Sub ComboBox_HostIF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_HostIF.SelectedIndexChanged

        If ComboBox_HostIF.Text = HostIF_list(1) Then

            MessageBox.Show("This evaluation environment supports only SPI(S1V3F35x supports UART/I2C though)", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Writing entry 0 back can raise this handler again, but entry 0 then falls through to
            ' the empty Else, so it does not loop.
            ComboBox_HostIF.Text = HostIF_list(0)

        ElseIf ComboBox_HostIF.Text = HostIF_list(2) Then

            MessageBox.Show("This evaluation environment supports only SPI(S1V3F35x supports UART/I2C though)", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ComboBox_HostIF.Text = HostIF_list(0)

        ElseIf ComboBox_HostIF.Text = HostIF_list(3) Then

        Else

        End If

    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only when called directly or attached with
    ''' AddHandler. It rebuilds the address lists of the four serial write-address combo boxes.
    ''' </summary>
    Private Sub ComboBox_SoundFlash_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim i As Integer

        For i = 0 To 3
            ComboBox_Serial_WriteAddress(i).Items.Clear()
        Next

        ' The first flash choice offers only address 0. Any other choice offers seven addresses
        ' 0x100000 (1 MiB) apart, from 0x00000000 up to 0x00600000.
        If ComboBox_SoundFlash.Text = SoundFlash_list(0) Then

            WriteAddress_list(0) = "0x00000000"
            For i = 0 To 3
                Dim j As Integer
                For j = 0 To 0
                    ComboBox_Serial_WriteAddress(i).Items.Add(WriteAddress_list(j))
                    ' Text is reset to the first address on every inner pass, so each box always
                    ' ends on 0x00000000.
                    ComboBox_Serial_WriteAddress(i).Text = WriteAddress_list(0)
                Next
            Next

        Else
            WriteAddress_list(0) = "0x00000000"
            WriteAddress_list(1) = "0x00100000"
            WriteAddress_list(2) = "0x00200000"
            WriteAddress_list(3) = "0x00300000"
            WriteAddress_list(4) = "0x00400000"
            WriteAddress_list(5) = "0x00500000"
            WriteAddress_list(6) = "0x00600000"

            For i = 0 To 3
                Dim j As Integer
                For j = 0 To 6
                    ComboBox_Serial_WriteAddress(i).Items.Add(WriteAddress_list(j))
                    ComboBox_Serial_WriteAddress(i).Text = WriteAddress_list(0)
                Next
            Next
        End If

        ' The standalone write address is written without the 0x prefix that the serial lists use.
        TextBox_Standalone_WriteAddress.Text = "00000000"

    End Sub

    ''' <summary>
    ''' Starts from a reset state: the DAC list is empty, and the buzzer and piezo fields are greyed
    ''' and blanked. Each sound mode then re-enables only what it needs. Clearing the buzzer and
    ''' piezo Text here means a later board-setting click opens no buzzer or piezo dialog until they
    ''' are chosen again.
    ''' </summary>
    Private Sub ComboBox_SoundMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_SoundMode.SelectedIndexChanged
        ComboBox_DACMode.Items.Clear()
        ComboBox_BuzzerOutput.ForeColor = Color.Gray
        TextBox_BuzzerOutput.ForeColor = Color.Gray
        ComboBox_BuzzerOutput.Text = ""

        ComboBox_PiezoPowerSupply.Enabled = False
        ComboBox_PiezoPowerSupply.ForeColor = Color.Gray
        TextBox_PiezoPowerSupply.ForeColor = Color.Gray
        ComboBox_PiezoPowerSupply.Text = ""


        ' Speaker mode (entry 0) allows only DAC entry 0. Buzzer mode (entry 1) and piezo mode
        ' (entry 2) allow only DAC entry 1 and enable their own output field.
        If ComboBox_SoundMode.Text = SoundMode_list(0) Then

            ComboBox_DACMode.Items.Add(DACMode_list(0))
            ComboBox_DACMode.Text = DACMode_list(0)

        ElseIf ComboBox_SoundMode.Text = SoundMode_list(1) Then

            ComboBox_DACMode.Items.Add(DACMode_list(1))
            ComboBox_DACMode.Text = DACMode_list(1)

            ComboBox_BuzzerOutput.Enabled = True
            ComboBox_BuzzerOutput.ForeColor = SystemColors.WindowText
            TextBox_BuzzerOutput.ForeColor = SystemColors.WindowText

        ElseIf ComboBox_SoundMode.Text = SoundMode_list(2) Then

            ComboBox_DACMode.Items.Add(DACMode_list(1))
            ComboBox_DACMode.Text = DACMode_list(1)

            ComboBox_PiezoPowerSupply.Enabled = True
            ComboBox_PiezoPowerSupply.ForeColor = SystemColors.WindowText
            TextBox_PiezoPowerSupply.ForeColor = SystemColors.WindowText

        ElseIf ComboBox_SoundMode.Text = SoundMode_list(3) Then

            ' Sound mode entry 3 lists all three DAC modes but selects none of them. Any other
            ' sound mode leaves the DAC list empty.
            For i = 0 To 2
                ComboBox_DACMode.Items.Add(DACMode_list(i))

            Next

        End If

    End Sub

#End Region

#Region "PictureBox_BoardSetting"

    ''' <summary>
    ''' Opens a board dialog, chosen by host interface, then sound mode, then buzzer output or piezo
    ''' supply. Nothing opens when TOPEmpty_Check returns "1".
    ''' </summary>
    Private Sub button_BoardSetting_Click(sender As Object, e As EventArgs) Handles button_BoardSetting.Click

        If TOPEmpty_Check() = "1" Then


        Else

            ' Entry 0 opens the SPI_ dialogs and entry 3 opens the Standalone_ dialogs. Any other
            ' interface, sound mode 3, or a blank buzzer or piezo field opens nothing.
            If ComboBox_HostIF.Text = HostIF_list(0) Then

                If ComboBox_SoundMode.Text = SoundMode_list(0) Then 'Speaker

                    Dim Board_Speaker As New SPI_Speaker()
                    ' ShowDialog is modal, so the main form waits until the board dialog closes.
                    Board_Speaker.ShowDialog()

                ElseIf ComboBox_SoundMode.Text = SoundMode_list(1) Then 'Buzzer

                    If ComboBox_BuzzerOutput.Text = BuzzerOutput_list(0) Then
                        Dim Board_EleMag2 As New SPI_EleMag2()
                        Board_EleMag2.ShowDialog()

                    ElseIf ComboBox_BuzzerOutput.Text = BuzzerOutput_list(1) Then '4 lines

                        Dim Board_EleMag4 As New SPI_EleMag4()
                        Board_EleMag4.ShowDialog()
                    End If

                ElseIf ComboBox_SoundMode.Text = SoundMode_list(2) Then 'Piezo

                    If ComboBox_PiezoPowerSupply.Text = PiezoPowerSupply_list(0) Then

                        Dim Board_PiezoInternal As New SPI_Piezo_Internal()
                        Board_PiezoInternal.ShowDialog()

                    ElseIf ComboBox_PiezoPowerSupply.Text = PiezoPowerSupply_list(1) Then

                        Dim Board_PiezoExternal As New SPI_Piezo_External()
                        Board_PiezoExternal.ShowDialog()

                    End If

                End If


            ElseIf ComboBox_HostIF.Text = HostIF_list(3) Then 'Standalone

                If ComboBox_SoundMode.Text = SoundMode_list(0) Then 'Speaker

                    Dim Board_Speaker As New Standalone_Speaker()
                    Board_Speaker.ShowDialog()

                ElseIf ComboBox_SoundMode.Text = SoundMode_list(1) Then 'Buzzer

                    If ComboBox_BuzzerOutput.Text = BuzzerOutput_list(0) Then
                        Dim Board_EleMag2 As New Standalone_EleMag2()
                        Board_EleMag2.ShowDialog()

                    ElseIf ComboBox_BuzzerOutput.Text = BuzzerOutput_list(1) Then '4 lines
                        Dim Board_EleMag4 As New Standalone_EleMag4()
                        Board_EleMag4.ShowDialog()
                    End If

                ElseIf ComboBox_SoundMode.Text = SoundMode_list(2) Then 'Piezo

                    If ComboBox_PiezoPowerSupply.Text = PiezoPowerSupply_list(0) Then

                        Dim Board_PiezoInternal As New Standalone_Piezo_Internal()
                        Board_PiezoInternal.ShowDialog()

                    ElseIf ComboBox_PiezoPowerSupply.Text = PiezoPowerSupply_list(1) Then

                        Dim Board_PiezoExternal As New Standalone_Piezo_External()
                        Board_PiezoExternal.ShowDialog()

                    End If
                End If

            Else

            End If

        End If

    End Sub

    ''' <summary>
    ''' One handler serves all four browse buttons. Each button's Tag holds its slot number as a
    ''' string, which becomes the index for that slot's controls.
    ''' </summary>
    Private Sub button_Serial_Search_Click(sender As Object, e As EventArgs) Handles button_Serial_Search_add0.Click, button_Serial_Search_add1.Click,
button_Serial_Search_add2.Click, button_Serial_Search_add3.Click

        Dim clicked_button As Button = sender

        Dim SoundROM_No As String = clicked_button.Tag
        Browse_Serial_Project(SoundROM_No)

    End Sub

    ''' <summary>
    ''' Validates the chosen ROM image in stages and fills slot SoundROM_Num from it, plus the
    ''' shared settings from its playlist. Each failed stage shows an error and exits before any
    ''' slot field changes.
    ''' </summary>
    Public Sub Browse_Serial_Project(ByVal SoundROM_Num As String)

        Dim ofd As OpenFileDialog = New OpenFileDialog()
        '<FullPath>
        Dim SoundROMbin_path As String
        Dim SoundROMtxt_path As String

        ' The dialog opens in the per-slot folder Demo<n> under the current directory, for example
        ' Demo2 for slot "2".
        ofd.InitialDirectory = Environment.CurrentDirectory & "\" & "Demo" & SoundROM_Num

        ofd.Filter =
           "SoundROM File(ROMImage_*.bin;)|ROMImage_*.bin|" &
           "All Files(*.*)|*.*"
        If ofd.ShowDialog() = DialogResult.OK Then
            SoundROMbin_path = ofd.FileName
            ' Both replacements act on the full path, including folder names. For example,
            ' Demo0\ROMImage_C01.bin becomes Demo0\PlayList_C01.txt.
            SoundROMtxt_path = SoundROMbin_path.Replace("ROMImage", "PlayList")
            SoundROMtxt_path = SoundROMtxt_path.Replace(".bin", ".txt")
            Dim file_name As String = ofd.SafeFileName

            '新しいフォルダ検証
            If Not file_name.StartsWith("ROMImage_C") And Not file_name.StartsWith("ROMImage_V") And
             Not file_name.StartsWith("ROMImage_S") Then
                MessageBox.Show("Please check Product Setting on ESPER2, another project should be selected", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' FixedCode, SoundROMSize and TimeStamp are read right after this call, for the checks
            ' below and the slot fields.
            Get_ROMinfo(SoundROMbin_path)

            ' The file is rejected unless FixedCode equals this exact 32-bit constant.
            If Not FixedCode = &H30525345 Then
                MessageBox.Show("This bin file is breken", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Size limits apply only to the first flash choice. The first product must stay below
            ' 0x10000 (65536 bytes). Every other product must stay below 0x28000 (163840 bytes,
            ' that is 160 × 1024). A size exactly equal to the limit is rejected, because the test
            ' uses >=.
            If ComboBox_SoundFlash.Text = SoundFlash_list(0) Then ' Internal SoundROM
                If ComboBox_Product.Text = Product_list(0) Then
                    If SoundROMSize >= &H10000 Then '64KB
                        MessageBox.Show("Please set < 64KB SoundROM size for S1V3F351", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                Else
                    If SoundROMSize >= &H28000 Then '160KB
                        MessageBox.Show("Please set < 160KB SoundROM size for S1V3F352", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                End If
            End If

            ' The playlist must sit next to the .bin file. Without it the slot keeps its previous
            ' contents.
            If Not File.Exists(SoundROMtxt_path) Then
                MessageBox.Show("No playlist on ESPER2 output!! " & vbCrLf & "  Please create ROM and specify again." & vbCrLf & "  Please check Product Select on ESPER2", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' SoundROM_Num is a String that is converted implicitly to an integer index here, so
            ' the Tag must hold a valid index digit.
            TextBox_Serial_SoundROM(SoundROM_Num).Text = SoundROMbin_path
            TextBox_Serial_Size(SoundROM_Num).Text = SoundROMSize
            TextBox_Serial_Date(SoundROM_Num).Text = TimeStamp


            ofd.Dispose()

            ' Because setting a combo box's Text can re-run the handlers above, the order of lines
            ' matters. For example, a #SoundMode line placed after #BuzzerOutput or #DACMode
            ' clears those values again.
            Dim Playlist As String() = File.ReadAllLines(SoundROMtxt_path)
            For Each s As String In Playlist

                If s.IndexOf("#Product,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Product.Text = a(1)

                ElseIf s.IndexOf("#HostInterface,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_HostIF.Text = a(1)

                ElseIf s.IndexOf("#SoundMode,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_SoundMode.Text = a(1)

                ElseIf s.IndexOf("#SoundFlash,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_SoundFlash.Text = a(1)

                ElseIf s.IndexOf("#DACMode,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_DACMode.Text = a(1)

                ElseIf s.IndexOf("#BuzzerOutput,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_BuzzerOutput.Text = a(1)

                ElseIf s.IndexOf("#BuzzerPower,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_PiezoPowerSupply.Text = a(1)

                ElseIf s.IndexOf("#Serial_Comment,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    TextBox_Comment.Text = a(1)

                ElseIf s.IndexOf("KEYCODE,") >= 0 Then

                    ' KEYCODE and the PLAY_LIST keys have no leading '#', so they match anywhere
                    ' in a line.
                    Dim a() As String = s.Split(",")
                    TextBox_KEYCODE(SoundROM_Num).Text = a(1)

                ElseIf s.IndexOf("PLAY_LIST_CH0,") >= 0 Then ' Header is wrong, anyway this is temp!!!

                    Dim a() As String = s.Split(",")

                    ' The sequence numbers are separated by slashes and replace the channel's old
                    ' list. For example, "PLAY_LIST_CH0,1/2/5" gives the items 1, 2 and 5.
                    Dim b() As String = a(1).Split("/")

                    ComboBox_Serial_SeqNo_CH0.Items.Clear()
                    For i = 0 To b.Length - 1
                        ComboBox_Serial_SeqNo_CH0.Items.Add(b(i))
                    Next

                ElseIf s.IndexOf("PLAY_LIST_CH1,") >= 0 Then ' Header is wrong, anyway this is temp!!!

                    Dim a() As String = s.Split(",")
                    Dim b() As String = a(1).Split("/")

                    ComboBox_Serial_SeqNo_CH1.Items.Clear()
                    For i = 0 To b.Length - 1
                        ComboBox_Serial_SeqNo_CH1.Items.Add(b(i))
                    Next

                ElseIf s.IndexOf("#WriteAddress" & SoundROM_Num & ",") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_WriteAddress(SoundROM_Num).Text = a(1)

                ElseIf s.IndexOf("#CommentAdd" & SoundROM_Num & ",") >= 0 Then

                    Dim a() As String = s.Split(",")
                    TextBox_comment_add(SoundROM_Num).Text = a(1)

                ElseIf s.IndexOf("#SerialVolCH0,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ' Volume, speed, pitch and repeat values are stored in raw form in the file
                    ' and converted for display by the Set_*_value2* helpers.
                    ComboBox_Serial_Volume_CH0.Text = Set_VOLUME_value2db(a(1))

                ElseIf s.IndexOf("#SerialSpeed,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Speed.Text = Set_SPEED_value2percent(a(1))


                ElseIf s.IndexOf("#SerialPitch,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Pitch.Text = Set_PITCH_value2percent(a(1))

                ElseIf s.IndexOf("#SerialVolCH1,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Volume_CH1.Text = Set_VOLUME_value2db(a(1))

                ElseIf s.IndexOf("#SerialRepeatCH0,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Repeat_CH0.Text = Set_REPEAT_value2times(a(1))

                ElseIf s.IndexOf("#SerialRepeatCH1,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Repeat_CH1.Text = Set_REPEAT_value2times(a(1))



                ElseIf s.IndexOf("#Serial_Tone_Repeat,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial0_rep.Text = Set_REPEAT_value2times(a(1))

                ElseIf s.IndexOf("Serial_TONE,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ' Fields after the key come in groups of three per tone: frequency, time and
                    ' interval. Time and interval are multiplied by 10. For example, "440,5,3" in
                    ' group 0 gives frequency 440, time 50 and interval 30. The line needs all 12
                    ' numeric fields, or Int16.Parse or the array index throws.
                    For i = 0 To 3

                        ComboBoxSerialFrequency(i).Text = Int16.Parse(a((i * 3) + 1))
                        ComboBoxSerialTime(i).Text = Int16.Parse(a((i * 3) + 2)) * 10
                        ComboBoxSerialInterval(i).Text = Int16.Parse(a((i * 3) + 3)) * 10

                    Next

                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Reloads the form from the playlist of the .bin path already stored in the slot's text box,
    ''' so that path must be set and its PlayList_*.txt must exist, or ReadAllLines throws. The
    ''' shared settings are always applied. The per-slot serial values are applied only on the
    ''' "Serial Interface" tab, and tone lines are not read here.
    ''' </summary>
    Private Sub Set_Text_to_Tool(ByVal SoundROM_Num As String)

        Dim Playlist_Name As String


        Playlist_Name = TextBox_Serial_SoundROM(SoundROM_Num).Text.Replace("ROMImage", "PlayList")
        Playlist_Name = Playlist_Name.Replace(".bin", ".txt")

        Dim Playlist As String() = File.ReadAllLines(Playlist_Name)
        For Each s As String In Playlist

            If s.IndexOf("#Product,") >= 0 Then

                Dim a() As String = s.Split(",")
                ComboBox_Product.Text = a(1)

            ElseIf s.IndexOf("#HostInterface,") >= 0 Then

                Dim a() As String = s.Split(",")
                ComboBox_HostIF.Text = a(1)

            ElseIf s.IndexOf("#SoundMode,") >= 0 Then

                Dim a() As String = s.Split(",")
                ComboBox_SoundMode.Text = a(1)

            ElseIf s.IndexOf("#SoundFlash,") >= 0 Then

                Dim a() As String = s.Split(",")
                ComboBox_SoundFlash.Text = a(1)

            ElseIf s.IndexOf("#DACMode,") >= 0 Then

                Dim a() As String = s.Split(",")
                ComboBox_DACMode.Text = a(1)

            ElseIf s.IndexOf("#BuzzerOutput,") >= 0 Then

                Dim a() As String = s.Split(",")
                ComboBox_BuzzerOutput.Text = a(1)

            ElseIf s.IndexOf("#BuzzerPower,") >= 0 Then

                Dim a() As String = s.Split(",")
                ComboBox_PiezoPowerSupply.Text = a(1)

            ElseIf s.IndexOf("#Serial_Comment,") >= 0 Then

                Dim a() As String = s.Split(",")
                TextBox_Comment.Text = a(1)

            End If
        Next

        ' The file is read a second time so the serial-only keys are applied after the shared
        ' settings above. On any other tab this method stops after the shared settings.
        If TabControl1.SelectedTab.Text = "Serial Interface" Then

            Dim Playlist2 As String() = File.ReadAllLines(Playlist_Name)
            For Each s As String In Playlist2

                If s.IndexOf("KEYCODE,") >= 0 Then
                    Dim a() As String = s.Split(",")
                    TextBox_KEYCODE(SoundROM_Num).Text = a(1)

                ElseIf s.IndexOf("PLAY_LIST_CH0,") >= 0 Then ' Header is wrong, anyway this is temp!!!

                    Dim a() As String = s.Split(",")

                    Dim b() As String = a(1).Split("/")

                    ComboBox_Serial_SeqNo_CH0.Items.Clear()
                    For i = 0 To b.Length - 1
                        ComboBox_Serial_SeqNo_CH0.Items.Add(b(i))
                    Next

                ElseIf s.IndexOf("PLAY_LIST_CH1,") >= 0 Then ' Header is wrong, anyway this is temp!!!

                    Dim a() As String = s.Split(",")
                    Dim b() As String = a(1).Split("/")

                    ComboBox_Serial_SeqNo_CH1.Items.Clear()
                    For i = 0 To b.Length - 1
                        ComboBox_Serial_SeqNo_CH1.Items.Add(b(i))
                    Next
                ElseIf s.IndexOf("#WriteAddress" & SoundROM_Num) >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_WriteAddress(SoundROM_Num).Text = a(1)

                ElseIf s.IndexOf("#CommentAdd" & SoundROM_Num) >= 0 Then

                    Dim a() As String = s.Split(",")
                    TextBox_comment_add(SoundROM_Num).Text = a(1)

                ElseIf s.IndexOf("#SerialVolCH0,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Volume_CH0.Text = Set_VOLUME_value2db(a(1))

                ElseIf s.IndexOf("#SerialSpeed,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Speed.Text = Set_SPEED_value2percent(a(1))


                ElseIf s.IndexOf("#SerialPitch,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Pitch.Text = Set_PITCH_value2percent(a(1))

                ElseIf s.IndexOf("#SerialVolCH1,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Volume_CH1.Text = Set_VOLUME_value2db(a(1))

                ElseIf s.IndexOf("#SerialRepeatCH0,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Repeat_CH0.Text = Set_REPEAT_value2times(a(1))

                ElseIf s.IndexOf("#SerialRepeatCH1,") >= 0 Then

                    Dim a() As String = s.Split(",")
                    ComboBox_Serial_Repeat_CH1.Text = Set_REPEAT_value2times(a(1))


                End If
            Next

        ElseIf TabControl1.SelectedTab.Text = "Standalone" Then

        Else

        End If

    End Sub

#End Region

End Class
