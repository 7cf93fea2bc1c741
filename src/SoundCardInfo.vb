' Shows one sound card at a time from mdlMain.SoundCardData, filling only the manufacturer and
' name for the entry at _InstanceIndex.
Namespace SystemInfo
Public Class SoundCardInfo
#Region "Reference"
    Private DataSource As List(Of SoundCardClass)
#End Region

#Region "Overrides"
    Protected Overrides Sub LoadData()
        DataSource = mdlMain.SoundCardData
        _ObjectName = "Sound Card"
        ' An empty list gives a count of zero.
        _InstanceNumber = DataSource.Count
    End Sub

    Protected Overrides Sub ShowData()
        With DataSource(_InstanceIndex)
            txtManufacturer.Text = .Manufacturer
            txtName.Text = .Name
        End With
        MyBase.ShowData()
    End Sub
#End Region

End Class
End Namespace
