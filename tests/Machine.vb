Namespace SystemInfo.Tests
''' <summary>
''' Starts the program's loading on the test machine (machine.txt, read through the WMI stand-in)
''' and shows its forms the way the program does.
''' </summary>
Public Module Machine

    ''' <summary>
    ''' Fills mdlMain's lists from machine.txt as the start does, and returns the main window.
    ''' </summary>
    Public Function Start() As Main
        Environment.SetEnvironmentVariable("WMI_DATA_FILE", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "machine.txt"))
        Return mdlMain.LoadData()
    End Function

    ''' <summary>
    ''' Shows a form and lets its Load and Shown events run.
    ''' </summary>
    Public Function Display(Of T As Form)(ByVal form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

End Module
End Namespace
