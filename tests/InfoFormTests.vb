Namespace SystemInfo.Tests
''' <summary>
''' The Info dialogs on the test machine, InfoFormModel's navigation rules, IP Info and About.
''' </summary>
Public Class InfoFormTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test; the value
    ''' Machine.Start returns is disposed at once, so only what Start leaves behind lasts into the
    ''' test.
    ''' </summary>
    Public Sub New()
        Machine.Start().Dispose()
    End Sub

    <Fact>
    Public Sub NavigationStepsThroughSeveralInstances()
        ' With two disks the position reads "1 of 2". On the first instance Prev is disabled and
        ' Next enabled, and on the last instance the reverse holds.
        Using hardDisk As HardDiskInfo = Machine.Display(New HardDiskInfo)
            Assert.Equal("Hard Disk Infos", hardDisk.Text)
            Assert.Equal("Hard Disk 1 of 2", hardDisk.lblPosition.Text)
            Assert.Equal("First Disk", hardDisk.txtModel.Text)
            Assert.False(hardDisk.btnPrev.Enabled)
            Assert.True(hardDisk.btnNext.Enabled)

            hardDisk.btnNext.PerformClick()
            Assert.Equal("Hard Disk 2 of 2", hardDisk.lblPosition.Text)
            Assert.Equal("Second Disk", hardDisk.txtModel.Text)
            ' Matches the format of Utility.GetSize, where "0.##" drops a zero fraction, so a size
            ' of exactly 1024³ bytes reads "1 GB" rather than "1.00 GB".
            Assert.Equal("1 GB", hardDisk.txtSize.Text)
            Assert.True(hardDisk.btnPrev.Enabled)
            Assert.False(hardDisk.btnNext.Enabled)

            ' Going back from the last instance checks that navigation also works in the other
            ' direction.
            hardDisk.btnPrev.PerformClick()
            Assert.Equal("Hard Disk 1 of 2", hardDisk.lblPosition.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NavigationIsHiddenWithOneInstanceOrNone()
        ' With only one instance, the navigation controls are hidden rather than disabled.
        Using processor As ProcessorInfo = Machine.Display(New ProcessorInfo)
            Assert.Equal("Test CPU 3000", processor.txtName.Text)
            Assert.False(processor.btnPrev.Visible)
            Assert.False(processor.btnNext.Visible)
            Assert.False(processor.lblPosition.Visible)
        End Using
        ' The test machine has no sound card.
        Using soundCard As SoundCardInfo = Machine.Display(New SoundCardInfo)
            ' SoundCardClass.LoadData returns an empty list, never Nothing, so the dialog opens
            ' with no instance and leaves the text box blank instead of failing.
            Assert.Equal("", soundCard.txtName.Text)
            Assert.False(soundCard.btnNext.Visible)
            Assert.False(soundCard.lblPosition.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EscClosesAnInfoDialog()
        Dim memory As MemoryInfo = Machine.Display(New MemoryInfo)
        ' OnKeyPress is protected, so reflection calls it directly with character 27 (Esc). The
        ' dialog disposes itself on closing, which is why this test has no Using block.
        memory.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(memory, {New KeyPressEventArgs(ChrW(27))})
        Assert.True(memory.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachDialogShowsTheFirstInstance()
        Using memory As MemoryInfo = Machine.Display(New MemoryInfo)
            ' The total of 6 GB against a capacity of 4 GB shows that the total adds up every
            ' module, while Capacity shows only the first module.
            Assert.Equal("6 GB", memory.txtTotalMemory.Text)
            Assert.Equal("4 GB", memory.txtCapacity.Text)
            Assert.Equal("DIMM", memory.txtFormFactor.Text)
            Assert.Equal("DDR3", memory.txtMemoryType.Text)
        End Using
        Using logicalDisk As LogicalDiskInfo = Machine.Display(New LogicalDiskInfo)
            Assert.Equal("Local Disk", logicalDisk.txtDriveType.Text)
            Assert.Equal("500 GB", logicalDisk.txtSize.Text)
        End Using
        Using video As VideoCardInfo = Machine.Display(New VideoCardInfo)
            ' 4294967296 is 2³², the number of colors at 32 bits per pixel. It is one more than
            ' UInteger can hold, which is why CurrentNumberOfColors is a ULong.
            Assert.Equal("1920 x 1080 x 32 bits (4294967296 colors) @ 60 Hz", video.txtCurrentResolution.Text)
            ' Comparing against ToShortDateString of the same date keeps the test valid under any
            ' culture. ToFormattedDate reads only the leading yyyyMMdd of the WMI date.
            Assert.Equal(New Date(2019, 12, 6).ToShortDateString(), video.txtDriverDate.Text)
        End Using
        Using network As NetworkInfo = Machine.Display(New NetworkInfo)
            Assert.Equal("Wired Adapter", network.txtName.Text)
            Assert.Equal("Connected", network.txtNetConnectionStatus.Text)
            Assert.Equal("True", network.txtNetEnabled.Text)
        End Using
        Using motherboard As MotherboardInfo = Machine.Display(New MotherboardInfo)
            Assert.Equal("Motherboard Infos", motherboard.Text)
            Assert.Equal("Board Maker", motherboard.txtManufacturer.Text)
            Assert.Equal("TB-100", motherboard.txtProduct.Text)
            Assert.Equal("1.0", motherboard.txtVersion.Text)
            Assert.Equal("MB-1", motherboard.txtSerialNumber.Text)
        End Using
        Using operatingSystem As OperatingSystemInfo = Machine.Display(New OperatingSystemInfo)
            Assert.Equal("Operating System Infos", operatingSystem.Text)
            Assert.Equal("Test OS 10", operatingSystem.txtName.Text)
            Assert.Equal("10.0.1", operatingSystem.txtVersion.Text)
            Assert.Equal("Service Pack 1", operatingSystem.txtServicePack.Text)
            Assert.Equal("64-bit", operatingSystem.txtArchitecture.Text)
            Assert.Equal("OS-1", operatingSystem.txtSerialNumber.Text)
            Assert.Equal(New Date(2020, 1, 10).ToShortDateString(), operatingSystem.txtInstallDate.Text)
        End Using
        Using bios As BIOSInfo = Machine.Display(New BIOSInfo)
            ' The BIOS list has two instances, but every field checked here comes from the first
            ' one.
            Assert.Equal("BIOS 1 of 2", bios.lblPosition.Text)
            Assert.Equal("First BIOS Inc.", bios.txtManufacturer.Text)
            Assert.Equal("First BIOS", bios.txtName.Text)
            Assert.Equal(New Date(2019, 3, 15).ToShortDateString(), bios.txtReleaseDate.Text)
            Assert.Equal("BIOS-1", bios.txtSerialNumber.Text)
            Assert.Equal("1.01", bios.txtSMBIOSBIOSVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub IPInfoShowsTheConfigurationWhoseIndexIsTheAdapterDeviceID()
        ' machine.txt lists the configuration of adapter 2 before that of adapter 1.
        Dim shownTexts As New List(Of String)
        ' Idle fires whenever the message loop runs empty, so this handler reads and closes each
        ' open IP dialog. ToList copies OpenForms first because closing a form changes that
        ' collection.
        Dim readDialog As EventHandler =
            Sub(sender, e)
                For Each form As NetworkConfigurationInfo In Application.OpenForms.OfType(Of NetworkConfigurationInfo)().ToList()
                    shownTexts.AddRange({form.txtDescription.Text, form.txtIPEnabled.Text, form.txtIPAddress.Text, form.txtDNSServerSearchOrder.Text})
                    form.Close()
                Next
            End Sub
        AddHandler Application.Idle, readDialog
        Using network As NetworkInfo = Machine.Display(New NetworkInfo)
            network.btnIPInfo.PerformClick()
            network.btnNext.PerformClick()
            network.btnIPInfo.PerformClick()
        End Using
        ' Removing the handler stops it from firing during later tests, which share the same
        ' Application.
        RemoveHandler Application.Idle, readDialog

        ' "Wired Adapter" comes first even though its configuration is listed second, which shows
        ' the match uses the index rather than file order. Lists are joined with "; ", and an
        ' empty list shows "None".
        Assert.Equal({"Wired Adapter", "True", "192.0.2.10; fe80::1", "192.0.2.53; 198.51.100.53",
                      "Wireless Adapter", "False", "None", "None"}, shownTexts)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyVersion()
        Using about As About = Machine.Display(New About)
            Assert.Equal("System Info", about.lblProductName.Text)
            ' Contains is used instead of Equal because the label may hold text around the version
            ' number.
            Assert.Contains(GetType(About).Assembly.GetName().Version.ToString(), about.lblVersion.Text)
            about.btnOK.PerformClick()
        End Using
    End Sub

End Class
End Namespace
