' Stand-in for the helper programs in files/ (Stick_Left.exe, Stick_Right.exe, Dpad.exe,
' Trigger.exe, Bumper.exe, abxy.exe, shift.exe, control.exe) that send a key to the window named
' by the handle. No window is reached here: the build copies this one program under each name, and
' when run it reads the files of its own name beside it (<name>_cmd.txt, <name>_val.txt,
' <name>_hdl.txt, those that exist) and appends one line with its name and what it read to
' sent.log in the same folder.
Imports System.IO
Imports System.Reflection

Module SendKey

    Sub Main()
        Dim exe As String = Assembly.GetEntryAssembly().Location
        Dim folder As String = Path.GetDirectoryName(exe)
        Dim name As String = Path.GetFileNameWithoutExtension(exe)
        Dim line As String = name
        For Each part As String In {"cmd", "val", "hdl"}
            Dim read As String = Path.Combine(folder, name & "_" & part & ".txt")
            If File.Exists(read) Then line &= " " & part & "=" & File.ReadAllText(read)
        Next
        ' Helpers started together take turns at sent.log: only one can make the lock file.
        Dim turn As FileStream = Nothing
        For tries As Integer = 1 To 300
            Try
                turn = New FileStream(Path.Combine(folder, "sent.lock"), FileMode.CreateNew, FileAccess.Write, FileShare.None, 1, FileOptions.DeleteOnClose)
                Exit For
            Catch ex As IOException
                Threading.Thread.Sleep(10)
            End Try
        Next
        File.AppendAllText(Path.Combine(folder, "sent.log"), line & Environment.NewLine)
        If turn IsNot Nothing Then turn.Dispose()
    End Sub

End Module
