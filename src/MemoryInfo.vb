' Loads the memory module list once, sums the modules' capacities, and then fills the fields for
' the selected module next to the overall total.
Namespace SystemInfo
Public Class MemoryInfo
    Private DataSource As List(Of MemoryClass)
    Private TotalCapacity As ULong
    Protected Overrides Sub LoadData()
        DataSource = mdlMain.MemoryData
        _ObjectName = "Memory"
        ' ShowData reads DataSource at _InstanceIndex, so that index has to stay below this count.
        _InstanceNumber = DataSource.Count

        For Each m As MemoryClass In DataSource
            ' For example, two 8 GiB modules add up to a 16 GiB total.
            TotalCapacity += m.Capacity
        Next
    End Sub

    Protected Overrides Sub ShowData()
        txtTotalMemory.Text = Utility.GetSize(TotalCapacity, False)
        Dim Memory As MemoryClass = DataSource.Item(_InstanceIndex)

        txtBankLabel.Text = Memory.BankLabel
        txtCapacity.Text = Utility.GetSize(Memory.Capacity, False)
        txtManufacturer.Text = Memory.Manufacturer
        txtFormFactor.Text = Memory.FormFactorString
        txtMemoryType.Text = Memory.MemoryTypeString
        txtPartNumber.Text = Memory.PartNumber
        txtSerialNumber.Text = Memory.SerialNumber

        Memory = Nothing

        MyBase.ShowData()
    End Sub
End Class
End Namespace
