Imports System.Management

Namespace SystemInfo
Public Class ProcessorClass

#Region "Variables"

    ''' <summary>
    ''' Declared above _ManagementQuery, whose initializer reads it.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_Processor"

    ''' <summary>
    ''' "SELECT * FROM Win32_Processor", which requests every property of each instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _Name As String
    Private _Manufacturer As String
    Private _AddressWidth As UShort
    Private _L2CacheSize As UInteger
    Private _L3CacheSize As UInteger
    Private _MaxClockSpeed As UInteger
    Private _NumberOfCores As UInteger
    Private _NumberOfLogicalProcessors As UInteger
    Private _ProcessorId As String

#End Region

#Region "Properties"

    ''' <summary>
    ''' Label by which the processor is known.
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
    ''' Name of the processor manufacturer.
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
    ''' Processor address width in bits.
    ''' </summary>
    Public Property AddressWidth() As UShort
        Get
            Return Me._AddressWidth
        End Get
        Set(ByVal value As UShort)
            Me._AddressWidth = value
        End Set
    End Property
    ''' <summary>
    ''' Size of the Level 2 processor cache, in kilobytes.
    ''' </summary>
    Public Property L2CacheSize() As UInteger
        Get
            Return Me._L2CacheSize
        End Get
        Set(ByVal value As UInteger)
            Me._L2CacheSize = value
        End Set
    End Property
    ''' <summary>
    ''' Size of the Level 3 processor cache, in kilobytes.
    ''' </summary>
    Public Property L3CacheSize() As UInteger
        Get
            Return Me._L3CacheSize
        End Get
        Set(ByVal value As UInteger)
            Me._L3CacheSize = value
        End Set
    End Property
    ''' <summary>
    ''' Maximum speed of the processor, in MHz.
    ''' </summary>
    Public Property MaxClockSpeed() As UInteger
        Get
            Return Me._MaxClockSpeed
        End Get
        Set(ByVal value As UInteger)
            Me._MaxClockSpeed = value
        End Set
    End Property
    ''' <summary>
    ''' Number of cores for the current instance of the processor.
    ''' </summary>
    Public Property NumberOfCores() As UInteger
        Get
            Return Me._NumberOfCores
        End Get
        Set(ByVal value As UInteger)
            Me._NumberOfCores = value
        End Set
    End Property
    ''' <summary>
    ''' Number of logical processors for the current instance of the processor.
    ''' </summary>
    Public Property NumberOfLogicalProcessors() As UInteger
        Get
            Return Me._NumberOfLogicalProcessors
        End Get
        Set(ByVal value As UInteger)
            Me._NumberOfLogicalProcessors = value
        End Set
    End Property
    ''' <summary>
    ''' Processor information that describes the processor features.
    ''' </summary>
    Public Property ProcessorId() As String
        Get
            Return Me._ProcessorId
        End Get
        Set(ByVal value As String)
            Me._ProcessorId = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of ProcessorClass)

        ' One ProcessorClass per instance; never Nothing. An exception ends the loop and keeps the
        ' instances added before it.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim processor As ProcessorClass
        Dim processors As List(Of ProcessorClass) = New List(Of ProcessorClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(ProcessorClass._ManagementQuery)

            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        processor = New ProcessorClass
                        Utility.FillProperties(processor, managementObject)
                        processors.Add(processor)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return processors

    End Function

End Class
End Namespace
