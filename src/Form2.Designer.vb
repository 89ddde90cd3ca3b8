<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.MenuText
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Lime
        Me.TextBox1.Lines = New String() {"ECHO      Shows a message, or turns command echoing on or off.", "@         Stops the line it starts from being echoed.", "REM       Marks a comment.", "PAUSE     Waits for a key to be pressed.", "CLS       Clears the screen.", "CD        Shows or changes the current directory.", "DIR       Lists the files and folders in a directory.", "COPY      Copies files.", "XCOPY     Copies files and whole directory trees.", "MOVE      Moves files, or renames directories.", "DEL       Deletes files.", "REN       Renames files.", "MD        Makes a directory.", "RD        Removes a directory.", "TYPE      Shows the contents of a text file.", "SET       Shows, sets or removes environment variables.", "IF        Runs a command only when a condition holds.", "GOTO      Jumps to a labelled line of the batch file.", "CALL      Calls one batch file from another.", "FOR       Runs a command for each file in a set.", "SHIFT     Shifts the batch file's parameters down by one.", "START     Starts a program in a new window.", "EXIT      Quits the batch file or the command processor."}
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(484, 361)
        Me.TextBox1.TabIndex = 0
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 361)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form2"
        Me.Text = "MS-DOS Commands"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
