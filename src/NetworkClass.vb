Imports System.Management

Namespace SystemInfo
Public Class NetworkClass

#Region "Variables"

    ''' <summary>
    ''' Declared above _ManagementQuery, whose initializer reads it.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_NetworkAdapter"

    ''' <summary>
    ''' "SELECT * FROM Win32_NetworkAdapter", which requests every property of each instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _DeviceID As String
    Private _Manufacturer As String
    Private _Name As String
    Private _AdapterType As String
    Private _MACAddress As String
    Private _NetConnectionID As String
    Private _NetConnectionStatus As UShort
    Private _NetEnabled As Boolean

#End Region

#Region "Properties"

    ''' <summary>
    ''' Unique identifier of the adapter; the configuration with the same Index belongs to it.
    ''' </summary>
    Public Property DeviceID() As String
        Get
            Return Me._DeviceID
        End Get
        Set(ByVal value As String)
            Me._DeviceID = value
        End Set
    End Property
    ''' <summary>
    ''' Name of the network adapter's manufacturer.
    ''' </summary>
    Public Property Manufacturer() As String
        Get
            Return Me._Manufacturer
        End Get
        Set(ByVal value As String)
            Me._Manufacturer = value
        End Set
    End Property
    ''' <summary>
    ''' Label by which the adapter is known.
    ''' </summary>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(ByVal value As String)
            Me._Name = value
        End Set
    End Property
    ''' <summary>
    ''' Network medium in use, for example "Ethernet 802.3".
    ''' </summary>
    Public Property AdapterType() As String
        Get
            Return Me._AdapterType
        End Get
        Set(ByVal value As String)
            Me._AdapterType = value
        End Set
    End Property
    ''' <summary>
    ''' Media access control address for this network adapter.
    ''' </summary>
    Public Property MACAddress() As String
        Get
            Return Me._MACAddress
        End Get
        Set(ByVal value As String)
            Me._MACAddress = value
        End Set
    End Property
    ''' <summary>
    ''' Name of the network connection as it appears in the Network Connections folder.
    ''' </summary>
    Public Property NetConnectionID() As String
        Get
            Return Me._NetConnectionID
        End Get
        Set(ByVal value As String)
            Me._NetConnectionID = value
        End Set
    End Property
    ''' <summary>
    ''' State of the network adapter's connection to the network.
    ''' </summary>
    Public Property NetConnectionStatus() As UShort
        Get
            Return Me._NetConnectionStatus
        End Get
        Set(ByVal value As UShort)
            Me._NetConnectionStatus = value
        End Set
    End Property
    ''' <summary>
    ''' WMI's name of the NetConnectionStatus code; any unlisted code reads "Unknown".
    ''' </summary>
    Public ReadOnly Property NetConnectionStatusString() As String
        Get
            Select Case NetConnectionStatus
                Case 0
                    Return "Disconnected"
                Case 1
                    Return "Connecting"
                Case 2
                    Return "Connected"
                Case 3
                    Return "Disconnecting"
                Case 4
                    Return "Hardware Not Present"
                Case 5
                    Return "Hardware Disabled"
                Case 6
                    Return "Hardware Malfunction"
                Case 7
                    Return "Media Disconnected"
                Case 8
                    Return "Authenticating"
                Case 9
                    Return "Authentication Succeeded"
                Case 10
                    Return "Authentication Failed"
                Case 11
                    Return "Invalid Address"
                Case 12
                    Return "Credentials Required"
                Case Else
                    Return "Unknown"
            End Select
        End Get
    End Property
    ''' <summary>
    ''' True when the adapter is enabled.
    ''' </summary>
    Public Property NetEnabled() As Boolean
        Get
            Return Me._NetEnabled
        End Get
        Set(ByVal value As Boolean)
            Me._NetEnabled = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of NetworkClass)

        ' One NetworkClass per instance; never Nothing. An exception ends the loop and keeps the
        ' instances added before it.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim network As NetworkClass
        Dim networks As List(Of NetworkClass) = New List(Of NetworkClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(NetworkClass._ManagementQuery)

            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        network = New NetworkClass
                        Utility.FillProperties(network, managementObject)
                        networks.Add(network)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return networks

    End Function

End Class
End Namespace
