Namespace SystemInfo
''' <summary>
''' Fills a form with graphics adapter details from VideoData, one adapter at a time, on top of
''' InfoFormModel. LoadData takes the VideoData list and sets the object name and the instance
''' count. ShowData reads DataSource, so LoadData must run first; it fills the text boxes from the
''' entry at _InstanceIndex, then calls the base ShowData.
''' </summary>
Public Class VideoCardInfo : Inherits InfoFormModel

    Private DataSource As List(Of VideoClass)

    Protected Overrides Sub LoadData()
        Me.DataSource = VideoData
        _ObjectName = "Graphics"
        ' The instance count is the adapter count, so an empty list gives zero.
        _InstanceNumber = Me.DataSource.Count
    End Sub

    Protected Overrides Sub ShowData()

        ' _InstanceIndex must lie between 0 and Count minus 1, so an empty VideoData list leaves
        ' no valid index.
        With DataSource(_InstanceIndex)
            Me.txtDeviceID.Text = .DeviceID
            Me.txtName.Text = .Name
            Me.txtVideoProcessor.Text = .VideoProcessor
            ' For example 1920, 1080, 32, 4294967296 and 60 give "1920 x 1080 x 32 bits
            ' (4294967296 colors) @ 60 Hz".
            Me.txtCurrentResolution.Text = _
                String.Format( _
                    "{0} x {1} x {2} bits ({3} colors) @ {4} Hz", _
                    .CurrentHorizontalResolution, _
                    .CurrentVerticalResolution, _
                    .CurrentBitsPerPixel, _
                    .CurrentNumberOfColors, _
                    .CurrentRefreshRate _
                )
            Me.txtVideoModeDescription.Text = .VideoModeDescription
            ' Each rate gets a " Hz" suffix, so 60 shows as "60 Hz".
            Me.txtMinRefreshRate.Text = String.Format("{0} Hz", .MinRefreshRate)
            Me.txtMaxRefreshRate.Text = String.Format("{0} Hz", .MaxRefreshRate)
            Me.txtDriverVersion.Text = .DriverVersion
            Me.txtDriverDate.Text = Utility.ToFormattedDate(.DriverDate)
        End With
        ' The base ShowData runs only after every field has been filled.
        MyBase.ShowData()

    End Sub
End Class
End Namespace
