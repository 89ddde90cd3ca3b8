''' <summary>
''' Edits a batch script in the first rich text box and writes that text unchanged to a file named
''' in the toolbar text box, under a Build, Debug, TXT or NFO folder beside the executable. Each
''' save handler creates its folder when missing, checks the name with IsValidFileName, writes the
''' file and reports in the second rich text box, which acts as a console. Debug also runs the
''' written script and records the shell in debugProcesses, so Stop Debugging can end it. Two timers
''' keep a character count label and the window title in step with the controls.
''' </summary>
Public Class Form1

    ' The command processors started by Debug, which Stop Debugging ends.
    Private debugProcesses As New List(Of Process)

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both timers poll every 20 milliseconds instead of handling change events, so the label
        ' and title trail an edit by at most one tick.
        Timer1.Enabled = True
        Timer1.Interval = 20

        Timer2.Enabled = True
        Timer2.Interval = 20

        ' Mono lays out a ToolStripTextBox as wide as its text; keep the designer's width.
        ToolStripTextBox1.TextBox.MinimumSize = New Size(200, 0)

    End Sub

    Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Count counts every character, line breaks included, so "ab" plus one newline shows 3.
        ' The Integer reaches Text through VB's implicit conversion.
        Label1.Text = RichTextBox1.Text.Count
        
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Batch file compiler V 1.0" & vbCrLf & "http://forum.example/", MsgBoxStyle.Information)
    End Sub

    Private Sub BuildBATToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildBATToolStripMenuItem.Click
        ' The folder is created before the name is checked, so a refused name still leaves the
        ' folder behind.
        If (Not System.IO.Directory.Exists(Application.StartupPath & "/Build/")) Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "/Build/")
        End If

        Dim fileName As String = ToolStripTextBox1.Text
        ' An empty name passes the check, giving a file named just ".bat".
        If Not IsValidFileName(fileName) Then Exit Sub
        Dim path As String = Application.StartupPath & "/Build/" & fileName & ".bat"
        ' This StreamWriter constructor replaces any file with the same name rather than
        ' appending, and writes UTF-8.
        Dim sw As New IO.StreamWriter(path)
        sw.Write(RichTextBox1.Text)
        sw.Flush()
        sw.Close()
        RichTextBox2.Text = "Console:" & vbCrLf & vbCrLf & "---   Build Started:  " & fileName & ".bat   ---" & vbCrLf & "Build Complete! File saved to:   " & path

    End Sub

    Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If (Not System.IO.Directory.Exists(Application.StartupPath & "/Debug/")) Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "/Debug/")
        End If

        Dim fileName As String = ToolStripTextBox1.Text
        If Not IsValidFileName(fileName) Then Exit Sub
        ' The path is quoted in the cmd argument so a startup path containing spaces still reaches
        ' cmd as one argument.
        Dim path As String = Application.StartupPath & "/Debug/" & fileName & ".bat"
        Dim sw As New IO.StreamWriter(path)
        sw.Write(RichTextBox1.Text)
        sw.Flush()
        sw.Close()
        RichTextBox2.Text = "Console:" & vbCrLf & vbCrLf & "---   Debugging Started: FileName.bat   ---"

        ' Starts the command processor on the .bat, as its file association does on Windows.
        debugProcesses.Add(Process.Start("cmd", "/c """ & path & """"))
    End Sub

    Private Sub SaveToTXTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToTXTToolStripMenuItem.Click
        If (Not System.IO.Directory.Exists(Application.StartupPath & "/TXT/")) Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "/TXT/")
        End If

        Dim fileName As String = ToolStripTextBox1.Text
        If Not IsValidFileName(fileName) Then Exit Sub
        Dim path As String = Application.StartupPath & "/TXT/" & fileName & ".txt"
        Dim sw As New IO.StreamWriter(path)
        sw.Write(RichTextBox1.Text)
        sw.Flush()
        sw.Close()
        RichTextBox2.Text = "Console:" & vbCrLf & vbCrLf & "---   Saving to TXT..:  " & fileName & ".txt   ---" & vbCrLf & " File saved to:   " & path
    End Sub

    ' A name holding a character that file names may not hold is refused in the console, before a writer opens.
    Private Function IsValidFileName(ByVal fileName As String) As Boolean
        ' IndexOfAny returns -1 when no invalid character occurs. "a/b" is refused because '/' is
        ' invalid in file names, while "" passes.
        If fileName.IndexOfAny(IO.Path.GetInvalidFileNameChars()) < 0 Then Return True
        RichTextBox2.Text = "Console:" & vbCrLf & vbCrLf & "---   Invalid file name:  " & fileName & "   ---"
        Return False
    End Function

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The title is rebuilt from the name box on every tick and always ends in ".bat",
        ' whichever save target is used next.
        Me.Text = "## Bat File Compiler V 1.0 ##    " & ToolStripTextBox1.Text & ".bat"

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        RichTextBox2.Text = "Console:" & vbCrLf & vbCrLf & "---   Debugging Stopped: FileName.bat   ---"
        ' Ends only the shells started by Debug, not the user's other command windows.
        Dim runningProcesses As Process() = debugProcesses.ToArray()
        ' Copying and clearing the list before the loop means a second Stop finds nothing, and
        ' shells that have already ended are dropped too.
        debugProcesses.Clear()
        For Each proc As Process In runningProcesses
            ' HasExited skips shells that have already finished, since Kill on a process that has
            ' exited throws.
            If Not proc.HasExited Then proc.Kill()
        Next


    End Sub

    Private Sub SaveToNFOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToNFOToolStripMenuItem.Click
        If (Not System.IO.Directory.Exists(Application.StartupPath & "/NFO/")) Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "/NFO/")
        End If

        Dim fileName As String = ToolStripTextBox1.Text
        If Not IsValidFileName(fileName) Then Exit Sub
        Dim path As String = Application.StartupPath & "/NFO/" & fileName & ".NFO"
        Dim sw As New IO.StreamWriter(path)
        sw.Write(RichTextBox1.Text)
        sw.Flush()
        sw.Close()
        RichTextBox2.Text = "Console:" & vbCrLf & vbCrLf & "---   Saving to NFO..:  " & fileName & ".nfo   ---" & vbCrLf & " File saved to:   " & path

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        End
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Form2 here is VB's default instance, so repeated clicks show the same window rather than
        ' opening new ones.
        Form2.Show()
    End Sub
End Class
