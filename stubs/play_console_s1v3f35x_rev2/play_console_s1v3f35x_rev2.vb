' Stand-in for play_console_s1v3f35x_rev2.exe and the evaluation board behind it, a device that
' cannot be had here. It takes one command a run, as the program sends it:
'     -d 351 -p <command> -i "<Host Interface>" <SPICLK>
' checks it, keeps the board's memory as files beside itself (board_flash.bin: the sound flash;
' board_param.bin: the last standalone parameter) and appends one line per command carried out to
' board.log. It plays nothing. Exit code 0 when done; 1 and a message on standard error otherwise.
Module play_console_s1v3f35x_rev2

    Function Main(args As String()) As Integer
        Dim p As Integer = Array.IndexOf(args, "-p")
        Dim i As Integer = Array.IndexOf(args, "-i")
        If i < 0 Then i = args.Length
        If p < 0 OrElse i <= p + 1 Then Return Refuse("no command after -p")
        Dim command As String() = args.Skip(p + 1).Take(i - p - 1).ToArray()
        Dim board As String = AppDomain.CurrentDomain.BaseDirectory

        Dim message As String = Carry_out(command, board)
        If message <> "" Then Return Refuse(message)
        File.AppendAllText(Path.Combine(board, "board.log"), String.Join(" ", command.Select(Function(word) If(word = "" OrElse word.Contains(" "), """" & word & """", word))) & Environment.NewLine)
        Return 0
    End Function

    ''' <summary>Returns "" when the board took the command, else why not.</summary>
    Function Carry_out(command As String(), board As String) As String
        Dim value As Long
        Select Case command(0) & If(command(0) = "play" AndAlso command.Length > 1, " " & command(1), "") & "/" & command.Length
            Case "play t/15"
                For k As Integer = 2 To 14
                    If Not Long.TryParse(command(k), value) OrElse value < 0 Then Return "not a number: " & command(k)
                Next
            Case "play s/5"
                If Not Channel(command(2)) Then Return "wrong channel: " & command(2)
                If Not Hex_value(command(3), value) Then Return "wrong Seq No: " & command(3)
                If Not Long.TryParse(command(4), value) OrElse value < 1 OrElse value > 255 Then Return "wrong repeat: " & command(4)
            Case "write/3"
                Dim address As Long
                If Not Hex_value(command(2), address) Then Return "wrong address: " & command(2)
                Dim source As String = command(1).Replace("\"c, "/"c)
                If Not File.Exists(source) Then Return "no such file: " & command(1)
                Dim data As Byte() = File.ReadAllBytes(source)
                ' The flash file grows as needed; a gap before the address reads as zeros.
                Using flash As New FileStream(Path.Combine(board, "board_flash.bin"), FileMode.OpenOrCreate)
                    flash.Position = address
                    flash.Write(data, 0, data.Length)
                End Using
            Case "param/2"
                Dim source As String = command(1).Replace("\"c, "/"c)
                If Not File.Exists(source) Then Return "no such file: " & command(1)
                File.Copy(source, Path.Combine(board, "board_param.bin"), True)
            Case "set/7"
                If Not Hex_value(command(1), value) Then Return "wrong address: " & command(1)
                If Not Long.TryParse(command(2), value) OrElse value <= 0 Then Return "wrong size: " & command(2)
                If command(3) = "" OrElse command(4) = "" Then Return "no Sound Mode or DAC Mode"
            Case "keycode/2"
                If command(1) = "" Then Return "no key code"
            Case "stop/2", "mute/2"
                If Not Channel(command(1)) Then Return "wrong channel: " & command(1)
            Case "volume/3"
                If Not Channel(command(1)) Then Return "wrong channel: " & command(1)
                If Not Hex_value(command(2), value) OrElse value > &H7E Then Return "wrong volume: " & command(2)
            Case "speed/2", "pitch/2"
                If Not Long.TryParse(command(1), value) OrElse (value <> 0 AndAlso (value < 75 OrElse value > 125)) Then Return "wrong value: " & command(1)
            Case Else
                Return "unknown command: " & String.Join(" ", command)
        End Select
        Return ""
    End Function

    Function Channel(text As String) As Boolean
        Return text = "0" OrElse text = "1"
    End Function

    ''' <summary>Reads "0x..." as a number.</summary>
    Function Hex_value(text As String, ByRef value As Long) As Boolean
        Return text.StartsWith("0x") AndAlso Long.TryParse(text.Substring(2), Globalization.NumberStyles.AllowHexSpecifier, Nothing, value)
    End Function

    Function Refuse(message As String) As Integer
        Console.Error.WriteLine(message)
        Return 1
    End Function

End Module
