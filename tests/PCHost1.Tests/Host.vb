Imports System.Reflection
Imports PC_Host1

''' <summary>
''' Runs PC_Host as the program does: in a run folder of its own (config_default.ini, tools/ with
''' the stand-ins, Demo0-3/, Standalone/, PresetDemo/) as the working directory, shown, driven
''' through its controls. Modal dialogs are answered from a timer: an open-file dialog takes the
''' next queued path, a message box the next queued "OK" or "Cancel" (OK when none); every message
''' box text and every other dialog's title is kept in Boxes.
''' </summary>
Public NotInheritable Class Host
    Implements IDisposable

    Public Shared ReadOnly RunFolder As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Host).Assembly.Location), "../../../../../src/bin/Debug/net48"))
    Public ReadOnly Folder As String
    Public ReadOnly Form As PC_Host
    Public ReadOnly Boxes As New List(Of String)
    Public ReadOnly Answers As New Queue(Of String)
    Private WithEvents Timer As New Timer With {.Interval = 50}

    ''' <summary>A new run folder, or the same one again for a restart.</summary>
    Public Sub New(Optional folder As String = Nothing)
        If folder Is Nothing Then
            folder = Path.Combine(Path.GetTempPath(), "pchost_" & Guid.NewGuid().ToString("N"))
            For Each d As String In {"tools", "Demo0", "Demo1", "Demo2", "Demo3", "Standalone", "PresetDemo"}
                Directory.CreateDirectory(Path.Combine(folder, d))
            Next
            File.Copy(Path.Combine(RunFolder, "config_default.ini"), Path.Combine(folder, "config_default.ini"))
            For Each exe As String In Directory.GetFiles(Path.Combine(RunFolder, "tools"), "*.exe")
                File.Copy(exe, Path.Combine(folder, "tools", Path.GetFileName(exe)))
            Next
        End If
        Me.Folder = folder
        Environment.CurrentDirectory = folder
        Timer.Start()
        Form = New PC_Host()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Function Find(Of T As Control)(name As String) As T
        Return CType(Form.Controls.Find(name, True)(0), T)
    End Function

    Public Function Text(name As String) As String
        Return Form.Controls.Find(name, True)(0).Text
    End Function

    Public Sub SetText(name As String, value As String)
        Form.Controls.Find(name, True)(0).Text = value
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a button as a user does, queueing the answers to the dialogs it opens.</summary>
    Public Sub Click(name As String, ParamArray answers As String())
        For Each a As String In answers
            Me.Answers.Enqueue(a)
        Next
        Find(Of Button)(name).PerformClick()
        Application.DoEvents()
    End Sub

    Public Sub Tab(caption As String)
        Dim tabs As TabControl = Find(Of TabControl)("TabControl1")
        tabs.SelectedTab = tabs.TabPages.Cast(Of TabPage).First(Function(p) p.Text = caption)
        Application.DoEvents()
    End Sub

    ''' <summary>Path of a file in the run folder.</summary>
    Public Function InRun(relative As String) As String
        Return Path.Combine(Folder, relative)
    End Function

    Public Function BoardLog() As String()
        Return If(File.Exists(InRun("tools/board.log")), File.ReadAllLines(InRun("tools/board.log")), New String() {})
    End Function

    Private Sub Answer(sender As Object, e As EventArgs) Handles Timer.Tick
        Timer.Stop()
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If dialog Is Form OrElse Not dialog.Visible Then Continue For
            Dim buttons = Controls(dialog).OfType(Of Button)().ToList()
            Dim open As Button = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open")
            Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If open IsNot Nothing Then
                If Answers.Count = 0 Then
                    buttons.First(Function(b) b.Text.Replace("&", "") = "Cancel").PerformClick()
                Else
                    Controls(dialog).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = Answers.Dequeue()
                    open.PerformClick()
                End If
            ElseIf text IsNot Nothing Then
                Boxes.Add(CStr(text.GetValue(dialog)))
                Dim choice As String = If(Answers.Count > 0, Answers.Dequeue(), "OK")
                buttons.First(Function(b) b.Text.Replace("&", "") = choice).PerformClick()
            Else
                Boxes.Add(dialog.Text)
                dialog.Close()
            End If
        Next
        Timer.Start()
    End Sub

    Private Shared Function Controls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Stop()
        Form.Close()
        Form.Dispose()
        Application.DoEvents()
    End Sub

End Class
