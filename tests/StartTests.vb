Namespace SystemInfo.Tests
''' <summary>
''' The start, the main window's summary and menu, and the Settings dialog.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Machine.Start points WMI_DATA_FILE at machine.txt in the test output folder before
    ''' mdlMain.LoadData runs, so each expected count below is the number of entries of that kind in
    ''' machine.txt, and a kind with none gives an empty list.
    ''' </summary>
    <Fact>
    Public Sub StartFillsEveryListClosesTheSplashAndCreatesMain()
        Using main As Main = Machine.Start()
            Assert.NotNull(main)
            Assert.Equal(1, mdlMain.ProcessorData.Count)
            Assert.Equal(1, mdlMain.MotherboardData.Count)
            Assert.Equal(2, mdlMain.BIOSData.Count)
            Assert.Equal(2, mdlMain.MemoryData.Count)
            Assert.Equal(2, mdlMain.HardDiskData.Count)
            Assert.Equal(1, mdlMain.LogicalDiskData.Count)
            Assert.Empty(mdlMain.SoundCardData)
            Assert.Equal(1, mdlMain.VideoData.Count)
            Assert.Equal(2, mdlMain.NetworkData.Count)
            Assert.Equal(2, mdlMain.NetworkConfigurationData.Count)
            Assert.Equal(1, mdlMain.OperatingSystemData.Count)
            ' Only Main comes back from loading, so any Loading form still open would count as a
            ' splash left behind.
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(form) TypeOf form Is Loading)
        End Using
    End Sub

    <Fact>
    Public Sub MainShowsTheSummariesAndLeavesAMissingComponentEmpty()
        ' Display shows the form and pumps messages once, so the summary boxes have been filled by
        ' Load and Shown before they are read.
        Using main As Main = Machine.Display(Machine.Start())
            Assert.Equal("Test CPU 3000", main.txtCPUSummary.Text)
            Assert.Equal("Board Maker TB-100", main.txtMotherboardSummary.Text)
            ' The expected date goes through ToShortDateString, so it follows the current culture
            ' as the form does.
            Assert.Equal(String.Format("First BIOS Inc. 1.01 ({0})", New Date(2019, 3, 15).ToShortDateString()), main.txtBIOSSummary.Text)
            Assert.Equal("6 GB", main.txtTotalMemorySummary.Text)
            Assert.Equal("6 GB", main.txtUsableMemorySummary.Text)
            Assert.Equal("First Disk (500 GB)", main.txtHardDiskSummary.Text)
            ' With SoundCardData empty, the summary is blank text rather than a failure.
            Assert.Equal("", main.txtSoundCardSummary.Text)
            Assert.Equal("Test Graphics 500", main.txtVideoSummary.Text)
            Assert.Equal("Test OS 10 64-bit", main.txtOSSummary.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAndEscCloseTheMainWindow()
        Dim main As Main = Machine.Display(Machine.Start())
        ' A click on Exit disposes the window, which IsDisposed shows right after.
        main.miExit.PerformClick()
        Assert.True(main.IsDisposed)

        main = Machine.Display(New Main)
        ' OnKeyPress is not public, so reflection calls it; ChrW(27) is the Esc character.
        main.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main, {New KeyPressEventArgs(ChrW(27))})
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub SettingsSavesTheModeOnOKOnly()
        ' Storing False first makes the dialog open in manual mode whatever an earlier run left
        ' behind.
        My.Settings.AutoCompileInfo = False
        My.Settings.Save()

        Using settings As Settings = Machine.Display(New Settings)
            Assert.True(settings.rbManualMode.Checked)
            settings.rbAutomaticMode.Checked = True
            settings.btnCancel.PerformClick()
        End Using
        ' Reload rereads the stored value and drops unsaved changes, so False here shows Cancel
        ' did not save.
        My.Settings.Reload()
        Assert.False(My.Settings.AutoCompileInfo)

        Using settings As Settings = Machine.Display(New Settings)
            settings.rbAutomaticMode.Checked = True
            settings.btnOK.PerformClick()
        End Using
        My.Settings.Reload()
        Assert.True(My.Settings.AutoCompileInfo)

        ' The last save puts back False, the value the test stored at its start.
        My.Settings.AutoCompileInfo = False
        My.Settings.Save()
    End Sub

End Class
End Namespace
