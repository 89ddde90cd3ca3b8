' A stand-in for the Windows command processor (cmd.exe), which can't be had here.
' Called as cmd /c "FILE", it prints each line of FILE, then stays open until it is ended,
' as a command window left open does.
Module Program

    Sub Main(ByVal args As String())
        For Each line As String In IO.File.ReadAllLines(args(args.Length - 1))
            Console.WriteLine(line)
        Next
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
