' Queries WMI for every Win32_DiskDrive instance and turns each result into a HardDiskClass object
' holding model, media type, partition count, serial number and size. LoadData builds a query
' string from the shared class name and runs it through a ManagementObjectSearcher. It then passes
' each returned object, together with a fresh instance, to Utility.FillProperties before adding
' that instance to the list. The method disposes the searcher, the result collection and each
' individual result itself, so callers receive only plain objects.
Imports System.Management

Namespace SystemInfo
Public Class HardDiskClass

#Region "Variables"

    Private Shared ReadOnly _WMIClassName As String = "Win32_DiskDrive"

    ''' <summary>
    ''' Shared fields initialize in declaration order, so _WMIClassName must stay above this line;
    ''' the result here is "SELECT * FROM Win32_DiskDrive".
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)


    Private _Model As String
    Private _MediaType As String
    Private _Partitions As UInteger
    Private _SerialNumber As String
    Private _Size As ULong

#End Region

#Region "Properties"

    ''' <summary>
    ''' Manufacturer's model number of the disk drive.
    ''' </summary>
    Public Property Model() As String
        Get
            Return Me._Model
        End Get
        Set(ByVal value As String)
            Me._Model = value
        End Set
    End Property
    ''' <summary>
    ''' MediaType is the Type of media used or accessed by this device.
    ''' </summary>
    Public Property MediaType() As String
        Get
            Return Me._MediaType
        End Get
        Set(ByVal value As String)
            Me._MediaType = value
        End Set
    End Property
    ''' <summary>
    ''' Number of partitions on this physical disk drive that are formatted
    ''' for Windows-based applications.
    ''' </summary>
    Public Property Partitions() As UInteger
        Get
            Return Me._Partitions
        End Get
        Set(ByVal value As UInteger)
            Me._Partitions = value
        End Set
    End Property
    ''' <summary>
    ''' Manufacturer's serial number.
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
    ''' Size of the disk drive.
    ''' </summary>
    Public Property Size() As ULong
        Get
            Return Me._Size
        End Get
        Set(ByVal value As ULong)
            Me._Size = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of HardDiskClass)

        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim hardDisk As HardDiskClass
        Dim hardDisks As List(Of HardDiskClass) = New List(Of HardDiskClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(HardDiskClass._ManagementQuery)

            ' Each result object is disposed at the end of its own Using block, so
            ' Utility.FillProperties has to read everything it needs from it before returning.
            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        hardDisk = New HardDiskClass
                        Utility.FillProperties(hardDisk, managementObject)
                        hardDisks.Add(hardDisk)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            ' Runs whether or not the query threw; because the Catch is empty, any exception is
            ' swallowed and the list built so far is returned, possibly empty.
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return hardDisks

    End Function

End Class
End Namespace
