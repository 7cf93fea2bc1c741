' Displays the logical disk entries from mdlMain.LogicalDiskData one at a time, filling text boxes
' with the entry that _InstanceIndex selects.
Namespace SystemInfo
Public Class LogicalDiskInfo
    Dim DataSource As List(Of LogicalDiskClass)

    Protected Overrides Sub LoadData()
        DataSource = mdlMain.LogicalDiskData
        _ObjectName = "Logical Disk"

        _InstanceNumber = DataSource.Count
    End Sub

    Protected Overrides Sub ShowData()
        ' DataSource is indexed directly, so an empty list or an index past Count-1 throws here.
        With DataSource(_InstanceIndex)
            txtDescription.Text = .Description
            txtDeviceID.Text = .DeviceID
            txtDriveType.Text = .DriveTypeString
            txtMediaType.Text = .MediaTypeString
            txtFileSystem.Text = .FileSystem
            txtSize.Text = Utility.GetSize(.Size, False)
            txtVolumeSerialNumber.Text = .VolumeSerialNumber
            txtVolumeName.Text = .VolumeName
        End With

        MyBase.ShowData()
    End Sub
End Class
End Namespace
