Namespace SystemInfo.Tests
''' <summary>
''' The WMI console's wmic runs, through DOSPrompt, with a wmic of the test's own on PATH.
''' </summary>
Public Class DOSPromptTests

    <Fact>
    Public Sub RunWMICReturnsTheOutputOfAProgramThatFirstFillsItsErrorPipe()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "dosprompt-tests")
        IO.Directory.CreateDirectory(folder)
        Dim wmic As String = IO.Path.Combine(folder, "wmic")
        ' More error text than a pipe holds, written before the output.
        IO.File.WriteAllText(wmic, "#!/bin/sh" & vbLf & "head -c 200000 /dev/zero >&2" & vbLf & "echo ""$@""" & vbLf)
        Process.Start("chmod", "+x " & wmic).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))

        Dim run As Task(Of String) = Task.Run(Function() New DOSPrompt().RunWMIC("cpu get name"))
        Assert.True(run.Wait(TimeSpan.FromSeconds(30)), "RunWMIC did not return")
        Assert.Equal("cpu get name" & vbLf, run.Result)
    End Sub

End Class
End Namespace
