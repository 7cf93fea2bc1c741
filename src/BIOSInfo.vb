Namespace SystemInfo
Public Class BIOSInfo
#Region "Reference"
    Private DataSource As List(Of BIOSClass)
#End Region

#Region "Overrides"
    ''' <summary>
    ''' Stores the shared BIOS list and its Count; an empty list gives _InstanceNumber 0.
    ''' </summary>
    Protected Overrides Sub LoadData()
        DataSource = mdlMain.BIOSData
        _ObjectName = "BIOS"
        _InstanceNumber = DataSource.Count
    End Sub

    ''' <summary>
    ''' Reads the entry at _InstanceIndex, which must lie in 0 to Count - 1 or the list indexer
    ''' throws, then runs MyBase.ShowData.
    ''' </summary>
    Protected Overrides Sub ShowData()
        With DataSource(_InstanceIndex)
            txtManufacturer.Text = .Manufacturer
            txtName.Text = .Name
            txtReleaseDate.Text = Utility.ToFormattedDate(.ReleaseDate)
            txtSerialNumber.Text = .SerialNumber
            txtSMBIOSBIOSVersion.Text = .SMBIOSBIOSVersion
        End With
        MyBase.ShowData()
    End Sub
#End Region

End Class
End Namespace
