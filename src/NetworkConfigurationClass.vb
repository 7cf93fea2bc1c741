Imports System.Management

Namespace SystemInfo
Public Class NetworkConfigurationClass

#Region "Variables"

    ''' <summary>
    ''' Declared above _ManagementQuery, whose initializer reads it.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_NetworkAdapterConfiguration"

    ''' <summary>
    ''' "SELECT * FROM Win32_NetworkAdapterConfiguration", which requests every property of each instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _Index As UInteger
    Private _Description As String
    Private _IPEnabled As Boolean
    Private _DHCPEnabled As Boolean
    Private _IPAddress As String()
    Private _IPSubnet As String()
    Private _DefaultIPGateway As String()
    Private _DNSServerSearchOrder As String()

#End Region

#Region "Properties"

    ''' <summary>
    ''' Index number of the configuration; the adapter with the same DeviceID uses it.
    ''' </summary>
    Public Property Index() As UInteger
        Get
            Return Me._Index
        End Get
        Set(ByVal value As UInteger)
            Me._Index = value
        End Set
    End Property
    ''' <summary>
    ''' Description of the network adapter.
    ''' </summary>
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me._Description = value
        End Set
    End Property
    ''' <summary>
    ''' True when TCP/IP is bound and enabled on this adapter.
    ''' </summary>
    Public Property IPEnabled() As Boolean
        Get
            Return Me._IPEnabled
        End Get
        Set(ByVal value As Boolean)
            Me._IPEnabled = value
        End Set
    End Property
    ''' <summary>
    ''' True when a DHCP server assigns the IP address of this adapter.
    ''' </summary>
    Public Property DHCPEnabled() As Boolean
        Get
            Return Me._DHCPEnabled
        End Get
        Set(ByVal value As Boolean)
            Me._DHCPEnabled = value
        End Set
    End Property
    ''' <summary>
    ''' IP addresses of this adapter, Nothing when it has none.
    ''' </summary>
    Public Property IPAddress() As String()
        Get
            Return Me._IPAddress
        End Get
        Set(ByVal value As String())
            Me._IPAddress = value
        End Set
    End Property
    ''' <summary>
    ''' Subnet masks of this adapter's IP addresses.
    ''' </summary>
    Public Property IPSubnet() As String()
        Get
            Return Me._IPSubnet
        End Get
        Set(ByVal value As String())
            Me._IPSubnet = value
        End Set
    End Property
    ''' <summary>
    ''' IP addresses of the default gateways of this adapter.
    ''' </summary>
    Public Property DefaultIPGateway() As String()
        Get
            Return Me._DefaultIPGateway
        End Get
        Set(ByVal value As String())
            Me._DefaultIPGateway = value
        End Set
    End Property
    ''' <summary>
    ''' IP addresses of the DNS servers this adapter queries, in order.
    ''' </summary>
    Public Property DNSServerSearchOrder() As String()
        Get
            Return Me._DNSServerSearchOrder
        End Get
        Set(ByVal value As String())
            Me._DNSServerSearchOrder = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of NetworkConfigurationClass)

        ' One NetworkConfigurationClass per instance; never Nothing. An exception ends the loop and keeps the
        ' instances added before it.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim networkConfiguration As NetworkConfigurationClass
        Dim networkConfigurations As List(Of NetworkConfigurationClass) = New List(Of NetworkConfigurationClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(NetworkConfigurationClass._ManagementQuery)

            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        networkConfiguration = New NetworkConfigurationClass
                        Utility.FillProperties(networkConfiguration, managementObject)
                        networkConfigurations.Add(networkConfiguration)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return networkConfigurations

    End Function

End Class
End Namespace
