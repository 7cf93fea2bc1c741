Imports System.Management

Namespace SystemInfo
''' <summary>
''' Holds one physical memory module's values: LoadData runs the WMI query, creates an instance per
''' result and passes it with its ManagementObject to Utility.FillProperties, and the two String
''' properties turn the numeric codes into names for display.
''' </summary>
Public Class MemoryClass

#Region "Variables"

    ''' <summary>
    ''' Declared above _ManagementQuery, whose initializer reads it.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_PhysicalMemory"

    ''' <summary>
    ''' "SELECT * FROM Win32_PhysicalMemory", which requests every property of each instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    ''' <summary>
    ''' Each backing field keeps its type's default, Nothing or 0, until its property setter runs.
    ''' </summary>
    Private _BankLabel As String
    ''' <summary>
    ''' ULong holds the full byte count without overflow; for example a module of 8 GiB stores
    ''' 8589934592, which UInteger's limit of 4294967295 could not hold.
    ''' </summary>
    Private _Capacity As ULong
    Private _Manufacturer As String
    ''' <summary>
    ''' Raw numeric code; an unset 0 reads "Unknown" in FormFactorString.
    ''' </summary>
    Private _FormFactor As UShort
    ''' <summary>
    ''' Raw numeric code, named by MemoryTypeString; an unset 0 reads "Unknown".
    ''' </summary>
    Private _MemoryType As UShort
    Private _PartNumber As String
    Private _SerialNumber As String

#End Region

#Region "Properties"

    ''' <summary>
    ''' Physically labeled bank where the memory is located.
    ''' </summary>
    Public Property BankLabel() As String
        Get
            Return Me._BankLabel
        End Get
        Set(ByVal value As String)
            Me._BankLabel = value
        End Set
    End Property
    ''' <summary>
    ''' Total capacity of the physical memory, in bytes.
    ''' </summary>
    Public Property Capacity() As ULong
        Get
            ' No unit conversion happens here; the value is the byte count as stored.
            Return Me._Capacity
        End Get
        Set(ByVal value As ULong)
            Me._Capacity = value
        End Set
    End Property
    ''' <summary>
    ''' Name of the organization responsible for producing the memory.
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
    ''' Implementation form factor for the chip.
    ''' </summary>
    Public Property FormFactor() As UShort
        Get
            Return Me._FormFactor
        End Get
        Set(ByVal value As UShort)
            Me._FormFactor = value
        End Set
    End Property
    ''' <summary>
    ''' WMI's name of the FormFactor code; 0 and any unlisted code read "Unknown".
    ''' </summary>
    Public ReadOnly Property FormFactorString() As String
        Get
            ' Each listed code maps to one fixed name; for example 8 gives "DIMM" and 12 gives
            ' "SODIMM", while 24 and above fall to Case Else and give the same "Unknown" as code
            ' 0.
            Select Case FormFactor
                Case 0
                    Return "Unknown"
                Case 1
                    Return "Other"
                Case 2
                    Return "SIP"
                Case 3
                    Return "DIP"
                Case 4
                    Return "ZIP"
                Case 5
                    Return "SOJ"
                Case 6
                    Return "Proprietary"
                Case 7
                    Return "SIMM"
                Case 8
                    Return "DIMM"
                Case 9
                    Return "TSOP"
                Case 10
                    Return "PGA"
                Case 11
                    Return "RIMM"
                Case 12
                    Return "SODIMM"
                Case 13
                    Return "SRIMM"
                Case 14
                    Return "SMD"
                Case 15
                    Return "SSMP"
                Case 16
                    Return "QFP"
                Case 17
                    Return "TQFP"
                Case 18
                    Return "SOIC"
                Case 19
                    Return "LCC"
                Case 20
                    Return "PLCC"
                Case 21
                    Return "BGA"
                Case 22
                    Return "FPBGA"
                Case 23
                    Return "LGA"
                Case Else
                    Return "Unknown"
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Type of physical memory.
    ''' </summary>
    Public Property MemoryType() As UShort
        Get
            Return Me._MemoryType
        End Get
        Set(ByVal value As UShort)
            Me._MemoryType = value
        End Set
    End Property
    ''' <summary>
    ''' WMI's name of the MemoryType code; 0 and any unlisted code read "Unknown".
    ''' </summary>
    Public ReadOnly Property MemoryTypeString() As String
        Get
            ' Codes run 0 to 22 and then 24 and 25; 23 has no Case, so it and anything above 25
            ' reach Case Else and read "Unknown", while 24 gives "DDR3".
            Select Case MemoryType
                Case 0
                    Return "Unknown"
                Case 1
                    Return "Other"
                Case 2
                    Return "DRAM"
                Case 3
                    Return "Synchronous DRAM"
                Case 4
                    Return "Cache DRAM"
                Case 5
                    Return "EDO"
                Case 6
                    Return "EDRAM"
                Case 7
                    Return "VRAM"
                Case 8
                    Return "SRAM"
                Case 9
                    Return "RAM"
                Case 10
                    Return "ROM"
                Case 11
                    Return "Flash"
                Case 12
                    Return "EEPROM"
                Case 13
                    Return "FEPROM"
                Case 14
                    Return "EPROM"
                Case 15
                    Return "CDRAM"
                Case 16
                    Return "3DRAM"
                Case 17
                    Return "SDRAM"
                Case 18
                    Return "SGRAM"
                Case 19
                    Return "RDRAM"
                Case 20
                    Return "DDR"
                Case 21
                    Return "DDR2"
                Case 22
                    Return "DDR2 FB-DIMM"
                Case 24
                    Return "DDR3"
                Case 25
                    Return "FBD2"
                Case Else
                    Return "Unknown"
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Part number assigned by the organization responsible for producing the memory.
    ''' </summary>
    Public Property PartNumber() As String
        Get
            Return Me._PartNumber
        End Get
        Set(ByVal value As String)
            Me._PartNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Manufacturer-allocated number to identify the memory.
    ''' </summary>
    Public Property SerialNumber() As String
        Get
            Return Me._SerialNumber
        End Get
        Set(ByVal value As String)
            Me._SerialNumber = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of MemoryClass)

        ' One MemoryClass per instance; never Nothing. An exception ends the loop and keeps the
        ' instances added before it.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim memory As MemoryClass
        ' Created before the Try so the Return below always has a list, even when the query fails
        ' at once.
        Dim memories As List(Of MemoryClass) = New List(Of MemoryClass)

        Try
            ' Assigned inside the Try, so the Finally checks for Nothing and disposes only a
            ' searcher that was actually created.
            managementObjectSearcher = New ManagementObjectSearcher(MemoryClass._ManagementQuery)

            ' Get runs the query; this Using disposes the collection whether the loop ends
            ' normally or throws into the empty Catch.
            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    ' Disposes each ManagementObject at the end of its own iteration rather than
                    ' holding every result until the collection is released.
                    Using managementObject
                        ' A fresh instance each pass; reusing one object would put the same
                        ' reference in the list several times, all showing the last module.
                        memory = New MemoryClass
                        Utility.FillProperties(memory, managementObject)
                        ' Added only after FillProperties returns, so a module whose filling
                        ' throws is left out and the loop stops there.
                        memories.Add(memory)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            ' Runs on success and after a caught exception alike, releasing the searcher in both
            ' cases.
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        ' Holds however many modules were added; with no results, or a failure before the first
        ' Add, this is an empty list with Count 0.
        Return memories

    End Function

End Class
End Namespace
