' Drives a real Form1 as its user does: the script and the file name typed, then a menu item or button clicked.
' The tests of one class run one after another, so the forms never meet.
Public Class Form1Tests

    ''' <summary>
    ''' Types a two-line script and a name, then clicks the chosen item. It checks that the file at
    ''' StartupPath plus relativePath holds exactly the script and that the log names that path. It
    ''' returns the log so each caller can check its own message; for example, "built" with Build
    ''' BAT expects /Build/built.bat.
    ''' </summary>
    Private Function Saved(name As String, pick As Func(Of Form1, ToolStripItem), relativePath As String) As String
        Using form As New Form1()
            ' The lines are joined with a bare vbLf, so the writer must keep that ending for the
            ' Equal check to pass.
            form.RichTextBox1.Text = "@echo off" & vbLf & "echo " & name
            form.ToolStripTextBox1.Text = name
            pick(form).PerformClick()
            Dim path As String = Application.StartupPath & relativePath
            Assert.Equal(form.RichTextBox1.Text, File.ReadAllText(path))
            Assert.Contains(path, form.RichTextBox2.Text)
            Return form.RichTextBox2.Text
        End Using
    End Function

    <Fact>
    Public Sub BuildBatWritesBuildFolder()
        Assert.Contains("Build Complete!", Saved("built", Function(f) f.BuildBATToolStripMenuItem, "/Build/built.bat"))
    End Sub

    <Fact>
    Public Sub SaveToTxtWritesTxtFolder()
        Assert.Contains("Saving to TXT", Saved("notes", Function(f) f.SaveToTXTToolStripMenuItem, "/TXT/notes.txt"))
    End Sub

    <Fact>
    Public Sub SaveToNfoWritesNfoFolder()
        Assert.Contains("Saving to NFO", Saved("info", Function(f) f.SaveToNFOToolStripMenuItem, "/NFO/info.NFO"))
    End Sub

    <Fact>
    Public Sub NameHoldingSlashIsRefusedByEveryWriter()
        Using form As New Form1()
            form.ToolStripTextBox1.Text = "a/b"
            ' ToolStripButton1 is Debug, as the last test shows, so all four file writers must
            ' refuse the name.
            For Each item As ToolStripItem In {form.BuildBATToolStripMenuItem, form.SaveToTXTToolStripMenuItem, form.SaveToNFOToolStripMenuItem, form.ToolStripButton1}
                ' Clearing the log before each click means each Contains proves that click's own
                ' message.
                form.RichTextBox2.Text = ""
                item.PerformClick()
                Assert.Contains("Invalid file name:  a/b", form.RichTextBox2.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ShownFormCountsCharactersAndTitlesFileName()
        Using form As New Form1()
            form.Show()
            form.RichTextBox1.Text = "echo 12345"
            form.ToolStripTextBox1.Text = "hello"
            ' The count and title change through events, so messages are pumped for up to five
            ' seconds until both match; "echo 12345" has 10 characters.
            Dim until As Date = Now.AddSeconds(5)
            While (form.Label1.Text <> "10" OrElse Not form.Text.EndsWith("hello.bat")) AndAlso Now < until
                Application.DoEvents()
            End While
            Assert.Equal("10", form.Label1.Text)
            Assert.EndsWith("hello.bat", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MsDosCommandsShowsOneListWindow()
        Using form As New Form1()
            form.ToolStripButton3.PerformClick()
            ' Single fails if no Form2 window is open or if more than one is.
            Dim list As Form = Application.OpenForms.OfType(Of Form2)().Single()
            Assert.Contains("ECHO", list.Controls(0).Text)
            form.ToolStripButton3.PerformClick()
            ' A second click must bring back the same window, not open another.
            Assert.Same(list, Application.OpenForms.OfType(Of Form2)().Single())
            list.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DebugRunsCmdAndStopDebuggingEndsIt()
        Using form As New Form1()
            form.RichTextBox1.Text = "echo debugged"
            form.ToolStripTextBox1.Text = "debugged"
            form.ToolStripButton1.PerformClick()
            Assert.Equal("echo debugged", File.ReadAllText(Application.StartupPath & "/Debug/debugged.bat"))
            Assert.Contains("Debugging Started", form.RichTextBox2.Text)
            Assert.NotEmpty(Process.GetProcessesByName("cmd"))
            ' A command window the user opened apart from Debug outlives Stop Debugging.
            Dim other As Process = Process.Start("cmd", "/c """ & Application.StartupPath & "/Debug/debugged.bat""")
            ' ToolStripButton2 is Stop Debugging.
            form.ToolStripButton2.PerformClick()
            Dim until As Date = Now.AddSeconds(5)
            ' Processes may take a moment to exit, so this polls every 50 ms for up to five
            ' seconds until one cmd remains.
            While Process.GetProcessesByName("cmd").Length > 1 AndAlso Now < until
                Threading.Thread.Sleep(50)
            End While
            ' The survivor must be other, so Stop Debugging ended the Debug window but spared the
            ' one started here.
            Assert.Equal({other.Id}, Process.GetProcessesByName("cmd").Select(Function(p) p.Id))
            ' The cmd stub sleeps without end, so other has to be killed here.
            other.Kill()
            Assert.Contains("Debugging Stopped", form.RichTextBox2.Text)
        End Using
    End Sub
End Class
