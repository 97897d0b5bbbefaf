' Stand-in for create_parameters_s1v3f35x.exe, the chip maker's converter that makes a standalone
' parameter from a playlist and its sound ROM; it cannot be had here. Started as
'     "<playlist>" "<ROM>" -d "<output>"
' it checks that both inputs exist and that the ROM ends in the fixed code, then writes the output:
' the playlist's setting lines (those not starting with #) as text, then the ROM's bytes. Exit code
' 0 when done; 1 and a message on standard error on a missing or broken input.
Module create_parameters_s1v3f35x

    Function Main(args As String()) As Integer
        If args.Length <> 4 OrElse args(2) <> "-d" Then Return Refuse("usage: ""<playlist>"" ""<ROM>"" -d ""<output>""")
        Dim playlist As String = args(0).Replace("\"c, "/"c)
        Dim rom As String = args(1).Replace("\"c, "/"c)
        If Not File.Exists(playlist) Then Return Refuse("no playlist: " & args(0))
        If Not File.Exists(rom) Then Return Refuse("no ROM: " & args(1))
        Dim data As Byte() = File.ReadAllBytes(rom)
        If data.Length < 24 OrElse BitConverter.ToInt32(data, data.Length - 20) <> &H30525345 Then Return Refuse("broken ROM, no fixed code: " & args(1))

        Dim settings As String() = File.ReadAllLines(playlist).Where(Function(line) Not line.StartsWith("#")).ToArray()
        Dim text As Byte() = System.Text.Encoding.ASCII.GetBytes(String.Join(vbCrLf, settings) & vbCrLf)
        Using output As New FileStream(args(3).Replace("\"c, "/"c), FileMode.Create)
            output.Write(text, 0, text.Length)
            output.Write(data, 0, data.Length)
        End Using
        Return 0
    End Function

    Function Refuse(message As String) As Integer
        Console.Error.WriteLine(message)
        Return 1
    End Function

End Module
