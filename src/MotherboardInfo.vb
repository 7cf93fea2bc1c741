Namespace SystemInfo
Public Class MotherboardInfo
#Region "Reference"
    Private DataSource As List(Of MotherboardClass)
#End Region

#Region "Overrides"
    ''' <summary>
    ''' Stores the shared motherboard list and its Count in _InstanceNumber; with no boards that
    ''' count is 0.
    ''' </summary>
    Protected Overrides Sub LoadData()
        DataSource = mdlMain.MotherboardData
        _ObjectName = "Motherboard"
        _InstanceNumber = DataSource.Count
    End Sub

    ''' <summary>
    ''' Copies the four fields of the entry at _InstanceIndex, valid only from 0 to Count - 1,
    ''' before MyBase.ShowData runs.
    ''' </summary>
    Protected Overrides Sub ShowData()
        With DataSource(_InstanceIndex)
            txtManufacturer.Text = .Manufacturer
            txtProduct.Text = .Product
            txtVersion.Text = .Version
            txtSerialNumber.Text = .SerialNumber
        End With
        MyBase.ShowData()
    End Sub
#End Region

End Class
End Namespace
