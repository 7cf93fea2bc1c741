' Shows one processor at a time from the shared mdlMain.ProcessorData list: LoadData binds the
' list, names the object "CPU" and stores the entry count, and ShowData formats the entry at
' _InstanceIndex into the text boxes.
Namespace SystemInfo
Public Class ProcessorInfo
#Region "Reference"
    Private DataSource As List(Of ProcessorClass)

#End Region

#Region "Overrides"
    Protected Overrides Sub LoadData()
        DataSource = mdlMain.ProcessorData
        _ObjectName = "CPU"
        _InstanceNumber = DataSource.Count
    End Sub

    Protected Overrides Sub ShowData()
        ' _InstanceIndex must be below the count stored in LoadData, so LoadData has to run first.
        With DataSource(_InstanceIndex)
            txtTechnology.Text = String.Format("{0} bit", .AddressWidth)
            txtL2CacheSize.Text = String.Format("{0} KB", .L2CacheSize)
            txtL3CacheSize.Text = String.Format("{0} KB", .L3CacheSize)
            txtName.Text = .Name
            txtManufacturer.Text = .Manufacturer
            txtMaxClockSpeed.Text = String.Format("{0} MHz", .MaxClockSpeed)
            txtNumberOfCores.Text = .NumberOfCores
            txtNumberOfLogicalProcessors.Text = .NumberOfLogicalProcessors
            txtProcessorID.Text = .ProcessorId
        End With
        MyBase.ShowData()
    End Sub
#End Region

End Class
End Namespace
