' Displays the hard disk entries from mdlMain.HardDiskData one at a time in text boxes.
Namespace SystemInfo
Public Class HardDiskInfo
    Dim DataSource As List(Of HardDiskClass)

    Protected Overrides Sub LoadData()
        DataSource = mdlMain.HardDiskData
        _ObjectName = "Hard Disk"

        _InstanceNumber = DataSource.Count
    End Sub

    Protected Overrides Sub ShowData()
        ' Needs LoadData to have run first, and _InstanceIndex must lie in 0 to Count-1, so an
        ' empty list throws here.
        With DataSource(_InstanceIndex)
            txtModel.Text = .Model
            txtMediaType.Text = .MediaType
            txtPartitions.Text = .Partitions
            txtSerialNumber.Text = .SerialNumber
            txtSize.Text = Utility.GetSize(.Size, False)
        End With

        MyBase.ShowData()
    End Sub
End Class
End Namespace
