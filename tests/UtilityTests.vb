Imports System.Management

Namespace SystemInfo.Tests
''' <summary>
''' Utility's conversions and formats, and the names that the data classes give WMI's codes.
''' </summary>
Public Class UtilityTests

    ''' <summary>
    ''' FillProperties fills each class member from the WMI property of the same name and converts
    ''' it to the member's type.
    ''' </summary>
    <Fact>
    Public Sub FillPropertiesConvertsTextTypedAndListValuesAndKeepsDefaultsForMissingOnes()
        Dim managementObject As New ManagementObject
        ' The text "7" becomes the UInteger 7, and the text "True" below becomes a Boolean.
        managementObject.Properties.Add(New PropertyData("Index", "7"))
        managementObject.Properties.Add(New PropertyData("IPEnabled", True))
        managementObject.Properties.Add(New PropertyData("DHCPEnabled", "True"))
        managementObject.Properties.Add(New PropertyData("IPAddress", New String() {"192.0.2.10", "fe80::1"}))
        ' A Nothing value leaves the member as Nothing, and DNSServerSearchOrder, which is never
        ' added, keeps its default of Nothing.
        managementObject.Properties.Add(New PropertyData("Description", Nothing))
        managementObject.Properties.Add(New PropertyData("SettingID", "not a member"))
        Dim configuration As New NetworkConfigurationClass
        Utility.FillProperties(configuration, managementObject)
        Assert.Equal(7UI, configuration.Index)
        Assert.True(configuration.IPEnabled)
        Assert.True(configuration.DHCPEnabled)
        Assert.Equal({"192.0.2.10", "fe80::1"}, configuration.IPAddress)
        Assert.Null(configuration.Description)
        Assert.Null(configuration.DNSServerSearchOrder)

        managementObject = New ManagementObject
        ' Values that already have the member's type, UShort and UInteger here, are copied across
        ' unchanged.
        managementObject.Properties.Add(New PropertyData("AddressWidth", CUShort(64)))
        managementObject.Properties.Add(New PropertyData("MaxClockSpeed", CUInt(3000)))
        Dim processor As New ProcessorClass
        Utility.FillProperties(processor, managementObject)
        Assert.Equal(64US, processor.AddressWidth)
        Assert.Equal(3000UI, processor.MaxClockSpeed)
    End Sub

    <Fact>
    Public Sub GetSizeNamesEachUnitStep()
        ' Each step up divides by 1024. For example, 1536 / 1024 = 1.5 KB, 1610612736 / 1024³ =
        ' 1.5 GB, and 2199023255552 / 1024⁴ = 2 TB.
        Assert.Equal("512 bytes", Utility.GetSize(512, False))
        Assert.Equal("1.5 KB", Utility.GetSize(1536, False))
        Assert.Equal("512 MB", Utility.GetSize(536870912, False))
        Assert.Equal("1.5 GB", Utility.GetSize(1610612736, False))
        Assert.Equal("2 TB", Utility.GetSize(2199023255552, False))
        ' With True, the result is one unit higher: 16777216 / 1024 / 1024 = 16, which the method
        ' reports as GB rather than MB.
        Assert.Equal("16 GB", Utility.GetSize(16777216, True))
    End Sub

    <Fact>
    Public Sub ToFormattedDateShowsTheDateOrNothing()
        ' The WMI date text "20190315000000.000000+000" becomes a short date in the current
        ' culture, and an empty or Nothing input gives "".
        Assert.Equal(New Date(2019, 3, 15).ToShortDateString(), Utility.ToFormattedDate("20190315000000.000000+000"))
        Assert.Equal("", Utility.ToFormattedDate(""))
        Assert.Equal("", Utility.ToFormattedDate(Nothing))
    End Sub

    <Fact>
    Public Sub CodeNamesGiveUnknownForAnUnlistedCode()
        ' Per these asserts, FormFactor 12 is named "SODIMM" and MemoryType 21 "DDR2", while a
        ' code the class does not list gives "Unknown".
        Dim memory As New MemoryClass With {.FormFactor = 12, .MemoryType = 21}
        Assert.Equal("SODIMM", memory.FormFactorString)
        Assert.Equal("DDR2", memory.MemoryTypeString)
        memory.FormFactor = 99
        memory.MemoryType = 23
        Assert.Equal("Unknown", memory.FormFactorString)
        Assert.Equal("Unknown", memory.MemoryTypeString)

        Dim network As New NetworkClass With {.NetConnectionStatus = 7}
        Assert.Equal("Media Disconnected", network.NetConnectionStatusString)
        network.NetConnectionStatus = 13
        Assert.Equal("Unknown", network.NetConnectionStatusString)
    End Sub

End Class
End Namespace
