' Resets one demo slot or the standalone setup after an OK/Cancel warning. Each click handler
' blanks the related form controls and rewrites tools/config.ini with the matching keys emptied.
' The rewrite goes to tools/temp_config.ini first, and that copy then replaces the original. Last,
' each handler deletes the files in the slot's folder. Dispose releases the designer components
' before disposing the base form.
Imports System
Imports System.IO
Imports System.IO.Ports.SerialPort
Imports System.Security.Cryptography

Partial Public Class PC_Host
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Private Sub Button_Clear_Click(sender As Object, e As EventArgs) Handles Button_Clear0.Click, Button_Clear1.Click, Button_Clear2.Click, Button_Clear3.Click
        ' The button's Tag holds the demo index; it picks the control array entries and is spliced
        ' into every key and folder name, so Tag 2 targets SoundROMPath2 and folder Demo2.
        Dim btn As Button = CType(sender, Button)


        ' Any result other than Cancel proceeds, which with OKCancel means only OK.
        If MessageBox.Show("Really clear the current Demo" & btn.Tag & " setting?", "Warning", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) <> vbCancel Then

            TextBox_SoundROM(btn.Tag).Text = String.Empty
            TextBox_KEYCODE(btn.Tag).Text = String.Empty
            ComboBox_Serial_WriteAddress(btn.Tag).Text = String.Empty
            TextBox_Serial_Size(btn.Tag).Text = String.Empty
            TextBox_Serial_Date(btn.Tag).Text = String.Empty
            TextBox_comment_add(btn.Tag).Text = String.Empty

            Dim sFile As String = "tools/config.ini"
            Dim sTempFile As String = "tools/temp_config.ini"

            ' A leftover temp file is removed first; the writer opened with append False would
            ' also start it empty.
            If IO.File.Exists(sTempFile) = True Then
                IO.File.Delete(sTempFile)
            End If

            Using writer As New StreamWriter(sTempFile, False)
                For Each Line As String In File.ReadAllLines(sFile)
                    ' The trailing comma in each key pattern keeps index 1 from matching a line
                    ' such as SoundROMPath11, because the character after the 1 there is not a
                    ' comma.
                    If Line.IndexOf("SoundROMPath" & btn.Tag & ",") >= 0 Then
                        writer.WriteLine("SoundROMPath" & btn.Tag & ",")
                    ElseIf Line.IndexOf("SoundROMAddress" & btn.Tag & ",") >= 0 Then
                        ' The address is not blanked but reset to a default built from the tag:
                        ' Tag 3 writes 0x00300000.
                        writer.WriteLine("SoundROMAddress" & btn.Tag & ",0x00" & btn.Tag & "00000")
                    ElseIf Line.IndexOf("SoundROMSize" & btn.Tag & ",") >= 0 Then
                        writer.WriteLine("SoundROMSize" & btn.Tag & ",")
                    ElseIf Line.IndexOf("SoundROMDate" & btn.Tag & ",") >= 0 Then
                        writer.WriteLine("SoundROMDate" & btn.Tag & ",")
                    ElseIf Line.IndexOf("SoundROMComment" & btn.Tag & ",") >= 0 Then
                        writer.WriteLine("SoundROMComment" & btn.Tag & ",")
                    ElseIf Line.IndexOf("SoundROMKeycode" & btn.Tag & ",") >= 0 Then
                        writer.WriteLine("SoundROMKeycode" & btn.Tag & ",")
                    Else
                        writer.WriteLine(Line)
                    End If
                Next
            End Using

            ' ReadAllLines above throws if the config is missing, so this replacement runs once
            ' the rewrite succeeds: delete, copy the temp file over, then delete the temp file.
            If IO.File.Exists(sFile) = True Then
                File.Delete(sFile)
                File.Copy(sTempFile, sFile)
                File.Delete(sTempFile)
            End If

            Dim DemoDir() As String
            ' GetFiles returns only files directly in the folder, resolved against the working
            ' directory; subfolders and their contents are left in place.
            DemoDir = IO.Directory.GetFiles("Demo" & btn.Tag)
            For i = 0 To DemoDir.Length - 1
                IO.File.Delete(DemoDir(i))
            Next i

        End If

    End Sub
    Private Sub Standalone_clear_Click(sender As Object, e As EventArgs) Handles Standalone_clear.Click
        If MessageBox.Show("Really clear the current Standalone setting?", "Warning", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) <> vbCancel Then

            TextBox_Standalone_SoundROM.Text = String.Empty
            TextBox_Standalone_Size.Text = String.Empty
            TextBox_Standalone_Date.Text = String.Empty

            TextBox_KEYCODE_standalone.Text = String.Empty
            TextBox_Standalone_ROMcomment.Text = String.Empty

            ' Each channel has 15 step entries, indexes 0 to 14, and every step goes back to the
            ' first stop name and the first repeat value.
            For i = 0 To 14
                ComboBox_Standalone_SeqNo_CH0(i).Text = StandaloneStop_name(0)
                ComboBox_Standalone_SeqNo_CH1(i).Text = StandaloneStop_name(0)
            Next

            For i = 0 To 14
                ComboBox_Standalone_Repeat_CH0(i).Text = repeat_value(0)
                ComboBox_Standalone_Repeat_CH1(i).Text = repeat_value(0)
            Next

            Dim sFile As String = "tools/config.ini"
            Dim sTempFile As String = "tools/temp_config.ini"

            If IO.File.Exists(sTempFile) = True Then
                IO.File.Delete(sTempFile)
            End If

            Using writer As New StreamWriter(sTempFile, False)
                For Each Line As String In File.ReadAllLines(sFile)
                    ' Several patterns here have no trailing comma, so any line containing
                    ' Standalone_ROMComment, StandaloneDate or StandaloneKeycode matches. The
                    ' StandaloneKeycode line is written back without a comma.
                    If Line.IndexOf("StandalonePath,") >= 0 Then
                        writer.WriteLine("StandalonePath,")
                    ElseIf Line.IndexOf("Standalone_ROMComment") >= 0 Then
                        writer.WriteLine("Standalone_ROMComment,")
                    ElseIf Line.IndexOf("StandaloneSize,") >= 0 Then
                        writer.WriteLine("StandaloneSize,")
                    ElseIf Line.IndexOf("StandaloneDate") >= 0 Then
                        writer.WriteLine("StandaloneDate,")
                    ElseIf Line.IndexOf("StandaloneKeycode") >= 0 Then
                        writer.WriteLine("StandaloneKeycode")
                    Else
                        writer.WriteLine(Line)
                    End If
                Next
            End Using

            If IO.File.Exists(sFile) = True Then
                File.Delete(sFile)
                File.Copy(sTempFile, sFile)
                File.Delete(sTempFile)
            End If

            Dim StandaloneDir() As String
            ' Same top-level-only deletion as the demo handler, applied to the Standalone folder.
            StandaloneDir = IO.Directory.GetFiles("Standalone")
            For i = 0 To StandaloneDir.Length - 1
                IO.File.Delete(StandaloneDir(i))
            Next i
        End If
    End Sub

    'Form は Dispose をオーバーライドして、コンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
