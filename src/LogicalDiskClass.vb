' Queries WMI for every Win32_LogicalDisk instance and returns one LogicalDiskClass per result,
' carrying device ID, type codes, file system, size and volume details. LoadData follows a fixed
' sequence: build the query from the shared class name, run it with a ManagementObjectSearcher,
' fill a new instance from each result through Utility.FillProperties, and collect the instances
' in a list. DriveType and MediaType hold raw numeric codes as filled in. DriveTypeString and
' MediaTypeString translate those codes into display text each time they are read, so their text
' follows whatever the numeric properties were last set to.
Imports System.Management

Namespace SystemInfo
Public Class LogicalDiskClass

#Region "Variables"

    Private Shared ReadOnly _WMIClassName As String = "Win32_LogicalDisk"

    ''' <summary>
    ''' Depends on _WMIClassName being initialized first, which holds because shared fields
    ''' initialize in declaration order; it yields "SELECT * FROM Win32_LogicalDisk".
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _Description As String
    Private _DeviceID As String
    ''' <summary>
    ''' Kept as raw numeric codes; DriveTypeString and MediaTypeString convert them for display.
    ''' </summary>
    Private _DriveType As UInteger
    Private _MediaType As UInteger
    Private _FileSystem As String
    Private _Size As ULong
    Private _VolumeSerialNumber As String
    Private _VolumeName As String

#End Region

#Region "Properties"

    ''' <summary>
    ''' Description of the object.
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
    ''' Unique identifier of the logical disk from other devices on the system.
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
    ''' Type of drive represented.
    ''' </summary>
    Public Property DriveType() As UInteger
        Get
            Return Me._DriveType
        End Get
        Set(ByVal value As UInteger)
            Me._DriveType = value
        End Set
    End Property
    ''' <summary>
    ''' Computed from DriveType on every read, with no backing field; codes 0 to 6 have their own
    ''' text and any other code falls back to "Unknown", so DriveType 3 gives "Local Disk" and 9
    ''' gives "Unknown".
    ''' </summary>
    Public ReadOnly Property DriveTypeString() As String
        Get
            Select Case DriveType
                Case 0
                    Return "Unknown"
                Case 1
                    Return "No Root Directory"
                Case 2
                    Return "Removable Disk"
                Case 3
                    Return "Local Disk"
                Case 4
                    Return "Network Drive"
                Case 5
                    Return "Compact Disc"
                Case 6
                    Return "RAM Disk"
                Case Else
                    Return "Unknown"
            End Select
        End Get
    End Property
    ''' <summary>
    ''' MediaType is the Type of media used or accessed by this device.
    ''' </summary>
    Public Property MediaType() As UInteger
        Get
            Return Me._MediaType
        End Get
        Set(ByVal value As UInteger)
            Me._MediaType = value
        End Set
    End Property
    ''' <summary>
    ''' Only 0, 11 and 12 get specific text; every other code reaches Case Else and reads "Floppy",
    ''' so MediaType 12 gives "Fixed hard disk media" while 5 or 20 both give "Floppy".
    ''' </summary>
    Public ReadOnly Property MediaTypeString() As String
        Get
            Select Case MediaType
                Case 0
                    Return "Unknown"
                Case 11
                    Return "Removable media other than floppy"
                Case 12
                    Return "Fixed hard disk media"
                Case Else
                    Return "Floppy"
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Type of file system on the logical disk.
    ''' </summary>
    Public Property FileSystem() As String
        Get
            Return Me._FileSystem
        End Get
        Set(ByVal value As String)
            Me._FileSystem = value
        End Set
    End Property
    ''' <summary>
    ''' Size of the disk drive. This property can be NULL for
    ''' removable-media drives, such as floppy drives, CD-ROM drives, or Zip
    ''' drives.
    ''' </summary>
    Public Property Size() As ULong
        Get
            Return Me._Size
        End Get
        Set(ByVal value As ULong)
            Me._Size = value
        End Set
    End Property
    ''' <summary>
    ''' Volume serial number of the logical disk.
    ''' </summary>
    Public Property VolumeSerialNumber() As String
        Get
            Return Me._VolumeSerialNumber
        End Get
        Set(ByVal value As String)
            Me._VolumeSerialNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Volume name of the logical disk.
    ''' </summary>
    Public Property VolumeName() As String
        Get
            Return Me._VolumeName
        End Get
        Set(ByVal value As String)
            Me._VolumeName = value
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of LogicalDiskClass)

        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim logicalDisk As LogicalDiskClass
        Dim logicalDisks As List(Of LogicalDiskClass) = New List(Of LogicalDiskClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(LogicalDiskClass._ManagementQuery)

            ' Disposing each result inside its own Using block means Utility.FillProperties must
            ' copy the values out before the block ends.
            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        logicalDisk = New LogicalDiskClass
                        Utility.FillProperties(logicalDisk, managementObject)
                        logicalDisks.Add(logicalDisk)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            ' Runs on success and failure alike; since the Catch is empty, an error partway
            ' through returns the disks collected so far, or an empty list if the query itself
            ' failed.
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return logicalDisks

    End Function

End Class
End Namespace
