Imports System.Management

Namespace SystemInfo
Public Class BIOSClass

#Region "Variables"

    ''' <summary>
    ''' Must stay declared above _ManagementQuery. Shared initializers run in declaration order, so
    ''' placing it below would build the query from Nothing.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_BIOS"

    ''' <summary>
    ''' Built once for the type as "SELECT * FROM Win32_BIOS", which requests every property of each
    ''' returned instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _Manufacturer As String
    Private _Name As String
    Private _ReleaseDate As String
    Private _SerialNumber As String
    Private _SMBIOSBIOSVersion As String

#End Region

#Region "Properties"

    ''' <summary>
    ''' The manufacturer of this software element.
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
    ''' Name used to identify this software element.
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
    ''' Release date of the Windows BIOS in the Coordinated Universal Time
    ''' (UTC) format for dates and times in WMI.
    ''' </summary>
    Public Property ReleaseDate() As String
        Get
            Return Me._ReleaseDate
        End Get
        Set(ByVal value As String)
            Me._ReleaseDate = value
        End Set
    End Property
    ''' <summary>
    ''' Serial number of this software element.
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
    ''' Version of the BIOS as reported by the SMBIOS information.
    ''' </summary>
    Public Property SMBIOSBIOSVersion() As String
        Get
            Return Me._SMBIOSBIOSVersion
        End Get
        Set(ByVal value As String)
            Me._SMBIOSBIOSVersion = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of BIOSClass)

        ' Returns one BIOSClass per instance the query yields and never returns Nothing. Any
        ' exception ends the loop, and the list keeps only the records added before it, possibly
        ' none.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim biosItem As BIOSClass
        Dim biosItems As List(Of BIOSClass) = New List(Of BIOSClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(BIOSClass._ManagementQuery)

            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        ' A new instance for each result, so records never share state.
                        biosItem = New BIOSClass
                        Utility.FillProperties(biosItem, managementObject)
                        biosItems.Add(biosItem)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return biosItems

    End Function

End Class
End Namespace
