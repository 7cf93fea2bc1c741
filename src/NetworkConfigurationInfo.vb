Namespace SystemInfo
Public Class NetworkConfigurationInfo

    ''' <summary>
    ''' Adapter configuration entries, filled by LoadData and scanned by ShowData for the one whose
    ''' Index matches the selected adapter.
    ''' </summary>
    Dim DataSource As List(Of NetworkConfigurationClass)
    ''' <summary>
    ''' Adapter number taken from the owner's DeviceID on Load, then compared with each entry's
    ''' Index; inside the With block, .Index is the entry's member while the bare index is this
    ''' field.
    ''' </summary>
    Dim index As Integer

    Private Sub NetworkConfigurationInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Val reads only the leading number of DeviceID and gives 0 when there is none. The owner
        ' must be a NetworkInfo, or CType throws.
        index = CInt(Val(CType(Me.Owner, NetworkInfo).DeviceID))
    End Sub

    ''' <summary>
    ''' Points DataSource at NetworkConfigurationData and sets the base-class name and instance
    ''' count to 1.
    ''' </summary>
    Protected Overrides Sub LoadData()
        DataSource = NetworkConfigurationData
        _ObjectName = "Network Configuration"
        _InstanceNumber = 1
    End Sub

    ''' <summary>
    ''' Looks up the selected adapter in DataSource and writes its settings into the text boxes,
    ''' joining each multi-valued setting into one line.
    ''' </summary>
    Protected Overrides Sub ShowData()
        Dim IPAddress As String
        Dim IPSubnet As String
        Dim DefaultGateway As String
        Dim DNSServer As String
        For Each Network In DataSource
            With Network
                ' Only the first entry whose Index matches is shown. If none matches, the boxes
                ' keep their current text.
                If .Index = index Then
                    txtDescription.Text = .Description
                    ' Boolean ToString gives "True" or "False".
                    txtIPEnabled.Text = .IPEnabled.ToString
                    txtDHCPEnabled.Text = .DHCPEnabled.ToString
                    ' Reset for each entry, so addresses from an earlier entry are never carried
                    ' over.
                    IPAddress = String.Empty
                    If Not .IPAddress Is Nothing Then
                        For Each IPAdd In .IPAddress
                            IPAddress &= IPAdd & "; "
                        Next
                        IPAddress = IPAddress.Remove(IPAddress.Length - 2, 2)
                        txtIPAddress.Text = IPAddress
                    Else
                        ' A Nothing array shows "None" rather than an empty box.
                        txtIPAddress.Text = "None"
                    End If
                    ' Subnets, gateways and DNS servers use the same join-and-trim steps, so the
                    ' same empty-array behaviour applies to each.
                    IPSubnet = String.Empty
                    If Not .IPSubnet Is Nothing Then
                        For Each IPSub In .IPSubnet
                            IPSubnet &= IPSub & "; "
                        Next
                        IPSubnet = IPSubnet.Remove(IPSubnet.Length - 2, 2)
                        txtIPSubnet.Text = IPSubnet
                    Else
                        txtIPSubnet.Text = "None"
                    End If
                    DefaultGateway = String.Empty
                    If Not .DefaultIPGateway Is Nothing Then
                        For Each Def In .DefaultIPGateway
                            DefaultGateway &= Def & "; "
                        Next
                        DefaultGateway = DefaultGateway.Remove(DefaultGateway.Length - 2, 2)
                        txtDefaultIPGateway.Text = DefaultGateway
                    Else
                        txtDefaultIPGateway.Text = "None"
                    End If
                    DNSServer = String.Empty
                    If Not .DNSServerSearchOrder Is Nothing Then
                        For Each DS In .DNSServerSearchOrder
                            DNSServer &= DS & "; "
                        Next
                        DNSServer = DNSServer.Remove(DNSServer.Length - 2, 2)
                        txtDNSServerSearchOrder.Text = DNSServer
                    Else
                        txtDNSServerSearchOrder.Text = "None"
                    End If
                    Exit For
                End If
            End With
        Next
        ' Runs whether or not a matching adapter was found.
        MyBase.ShowData()
    End Sub

End Class
End Namespace
