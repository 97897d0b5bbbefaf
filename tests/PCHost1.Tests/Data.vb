''' <summary>ROM images and playlists made for the tests, in the form NOTES.md gives.</summary>
Public Module Data

    ''' <summary>A ROM image whose trailer holds the phrase count, the fixed code, the sentence count
    ''' and the Unix time (2023/11/14 22:13:20 UTC).</summary>
    Public Function MakeROM(folder As String, name As String, size As Integer, Optional fixedCode As Integer = &H30525345) As String
        Directory.CreateDirectory(folder)
        Dim bytes(size - 1) As Byte
        For i As Integer = 0 To size - 25
            bytes(i) = CByte(i Mod 251)
        Next
        BitConverter.GetBytes(3).CopyTo(bytes, size - 24)
        BitConverter.GetBytes(fixedCode).CopyTo(bytes, size - 20)
        BitConverter.GetBytes(2).CopyTo(bytes, size - 8)
        BitConverter.GetBytes(1700000000).CopyTo(bytes, size - 4)
        Dim rom As String = Path.Combine(folder, name)
        File.WriteAllBytes(rom, bytes)
        File.WriteAllLines(Playlist(rom), {
            "ROM_SIZE," & size, "ROM_ADRS,0x00000000", "KEYCODE,0x1234ABCD",
            "PLAY_LIST_CH0,0x1/0x2/0x3", "PLAY_LIST_CH1,0x4/0x5",
            "VOLUME_CH0,0x7C/0x78/0x70", "VOLUME_CH1,0x7E/0x79/0x73", "SPEED,110/100/90", "PITCH,105/100/95",
            "VOLUME_DIFF,0x04", "REPEAT_CH0,2/3", "REPEAT_CH1,4",
            "TONE_1,440,10,5,880,10,5,440,10,5,880,20,0", "TONE_2,523,10,5,659,10,5,784,10,5,1047,20,0",
            "TONE_3,1000,5,5,2000,5,5,3000,5,5,4000,5,0"})
        Return rom
    End Function

    Public Function Playlist(rom As String) As String
        Return rom.Replace("ROMImage", "PlayList").Replace(".bin", ".txt")
    End Function

    Public Function Created() As String
        Return DateTimeOffset.FromUnixTimeSeconds(1700000000).ToLocalTime().ToString("yyyy/MM/dd HH:mm:ss")
    End Function

End Module
