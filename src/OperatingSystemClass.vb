Imports System.Management

Namespace SystemInfo
Public Class OperatingSystemClass

#Region "Variables"

    ''' <summary>
    ''' Declared above _ManagementQuery, whose initializer reads it.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_OperatingSystem"

    ''' <summary>
    ''' "SELECT * FROM Win32_OperatingSystem", which requests every property of each instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _Caption As String
    Private _Version As String
    Private _CSDVersion As String
    Private _OSArchitecture As String
    Private _SerialNumber As String
    Private _InstallDate As String
    Private _TotalVisibleMemorySize As ULong

#End Region

#Region "Properties"

    ''' <summary>
    ''' Short description of the operating system.
    ''' </summary>
    Public Property Caption() As String
        Get
            Return Me._Caption
        End Get
        Set(ByVal value As String)
            Me._Caption = value
        End Set
    End Property
    ''' <summary>
    ''' Version number of the operating system.
    ''' </summary>
    Public Property Version() As String
        Get
            Return Me._Version
        End Get
        Set(ByVal value As String)
            Me._Version = value
        End Set
    End Property
    ''' <summary>
    ''' Latest service pack installed on the computer, Nothing when there is none.
    ''' </summary>
    Public Property CSDVersion() As String
        Get
            Return Me._CSDVersion
        End Get
        Set(ByVal value As String)
            Me._CSDVersion = value
        End Set
    End Property
    ''' <summary>
    ''' Architecture of the operating system, for example "64-bit".
    ''' </summary>
    Public Property OSArchitecture() As String
        Get
            Return Me._OSArchitecture
        End Get
        Set(ByVal value As String)
            Me._OSArchitecture = value
        End Set
    End Property
    ''' <summary>
    ''' Operating system product serial identification number.
    ''' </summary>
    Public Property SerialNumber() As String
        Get
            Return Me._SerialNumber
        End Get
        Set(ByVal value As String)
            Me._SerialNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Date the operating system was installed, in the WMI date format.
    ''' </summary>
    Public Property InstallDate() As String
        Get
            Return Me._InstallDate
        End Get
        Set(ByVal value As String)
            Me._InstallDate = value
        End Set
    End Property
    ''' <summary>
    ''' Total amount of physical memory available to the operating system, in kilobytes.
    ''' </summary>
    Public Property TotalVisibleMemorySize() As ULong
        Get
            Return Me._TotalVisibleMemorySize
        End Get
        Set(ByVal value As ULong)
            Me._TotalVisibleMemorySize = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of OperatingSystemClass)

        ' One OperatingSystemClass per instance; never Nothing. An exception ends the loop and keeps the
        ' instances added before it.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim operatingSystem As OperatingSystemClass
        Dim operatingSystems As List(Of OperatingSystemClass) = New List(Of OperatingSystemClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(OperatingSystemClass._ManagementQuery)

            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        operatingSystem = New OperatingSystemClass
                        Utility.FillProperties(operatingSystem, managementObject)
                        operatingSystems.Add(operatingSystem)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return operatingSystems

    End Function

End Class
End Namespace
