' Partial form class that declares fixed-size string arrays shared by the form's other members,
' plus a constructor that builds the form through InitializeComponent.
Partial Public Class PC_Host
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' In Visual Basic the number in Dim is the upper bound, so Product_list(2) holds three
    ''' entries, indexes 0 to 2, each Nothing until assigned.
    ''' </summary>
    Dim Product_list(2) As String
    Dim HostIF_list(4) As String
    Dim SoundFlash_list(2) As String
    Dim SoundMode_list(4) As String
    Dim DACMode_list(3) As String
    Dim BuzzerOutput_list(8) As String
    Dim PiezoPowerSupply_list(2) As String
    Dim Language_list(13) As String
    Dim Preset_CH0_list(3) As String
    Dim Preset_CH1_list(2) As String

    Dim repeat_list(16) As String
    ''' <summary>
    ''' Same upper bound as repeat_list, so both arrays index 0 to 16 (17 entries).
    ''' </summary>
    Dim repeat_value(16) As String
    Dim WriteAddress_list(16) As String
    Dim TargetAddress_list(4) As String

    Dim volume_db(30) As String
    Dim volume_value(30) As String

    Dim speed_percent(12) As String
    Dim speed_value(12) As String

    Dim pitch_percent(12) As String
    Dim pitch_value(12) As String

    Dim speedpitch_percent(12) As String

    Dim diffvolume_db(13) As String
    Dim diffvolume_value(13) As String

    Dim tone_name(3) As String
    Dim tone_value(3) As String

    Dim StandaloneStop_name(1) As String
    Dim StandaloneStop_value(1) As String

    Dim str_ch0_seq(4) As String
    Dim str_ch1_seq(4) As String
    Dim str_preset_ch0_seq(1) As String
    Dim str_preset_ch1_seq(1) As String

    ''' <summary>
    ''' InitializeComponent runs first so the designer-built controls exist before later code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
