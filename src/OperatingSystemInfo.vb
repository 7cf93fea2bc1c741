Namespace SystemInfo
Public Class OperatingSystemInfo
#Region "Reference"
    Private DataSource As List(Of OperatingSystemClass)
#End Region

#Region "Overrides"
    ''' <summary>
    ''' Stores the shared operating system list; _InstanceNumber is its Count, 0 when the list is
    ''' empty.
    ''' </summary>
    Protected Overrides Sub LoadData()
        DataSource = mdlMain.OperatingSystemData
        _ObjectName = "Operating System"
        _InstanceNumber = DataSource.Count
    End Sub

    ''' <summary>
    ''' Reads the entry at _InstanceIndex, valid from 0 to Count - 1, then calls MyBase.ShowData.
    ''' </summary>
    Protected Overrides Sub ShowData()
        With DataSource(_InstanceIndex)
            txtName.Text = .Caption
            txtVersion.Text = .Version
            ' CSDVersion is Nothing when no service pack is installed; a TextBox then shows empty
            ' text.
            txtServicePack.Text = .CSDVersion
            txtArchitecture.Text = .OSArchitecture
            txtSerialNumber.Text = .SerialNumber
            txtInstallDate.Text = Utility.ToFormattedDate(.InstallDate)
        End With
        MyBase.ShowData()
    End Sub
#End Region

End Class
End Namespace
