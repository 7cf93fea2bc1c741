' Shows details for one network adapter at a time from the shared NetworkData list. LoadData binds
' that list and records its count, so the base form can select an entry through _InstanceIndex.
' ShowData fills the text boxes for the selected entry. The button opens a configuration dialog.
Namespace SystemInfo
Public Class NetworkInfo

    Private DataSource As List(Of NetworkClass)

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public ReadOnly Property DeviceID() As String
        Get
            ' Reads the entry at the current index, so it needs LoadData to have run first.
            Return DataSource.Item(_InstanceIndex).DeviceID
        End Get
    End Property

    Protected Overrides Sub LoadData()
        DataSource = NetworkData
        _ObjectName = "Network"
        _InstanceNumber = DataSource.Count
    End Sub


    Protected Overrides Sub ShowData()
        With DataSource.Item(_InstanceIndex)
            Me.txtManufacturer.Text = .Manufacturer
            Me.txtName.Text = .Name
            Me.txtAdapterType.Text = .AdapterType
            Me.txtMACAddress.Text = .MACAddress
            Me.txtNetConnectionID.Text = .NetConnectionID
            Me.txtNetConnectionStatus.Text = .NetConnectionStatusString
            Me.txtNetEnabled.Text = .NetEnabled.ToString
        End With
        ' The base class runs only after every field shows the current adapter.
        MyBase.ShowData()
    End Sub

    Private Sub btnIPInfo_Click(sender As Object, e As EventArgs) Handles btnIPInfo.Click
        ' Using disposes the modal dialog once it closes.
        Using frmResult As New NetworkConfigurationInfo
            frmResult.ShowDialog(Me)
        End Using
    End Sub
End Class
End Namespace
