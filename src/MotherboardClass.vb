Imports System.Management

Namespace SystemInfo
Public Class MotherboardClass

#Region "Variables"

    ''' <summary>
    ''' Declared above _ManagementQuery, whose initializer reads it.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_BaseBoard"

    ''' <summary>
    ''' "SELECT * FROM Win32_BaseBoard", which requests every property of each instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _Manufacturer As String
    Private _Product As String
    Private _Version As String
    Private _SerialNumber As String

#End Region

#Region "Properties"

    ''' <summary>
    ''' Name of the organization responsible for producing the board.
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
    ''' Part number defined by the manufacturer for the board.
    ''' </summary>
    Public Property Product() As String
        Get
            Return Me._Product
        End Get
        Set(ByVal value As String)
            Me._Product = value
        End Set
    End Property
    ''' <summary>
    ''' Version of the board.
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
    ''' Manufacturer-allocated number used to identify the board.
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
    Public Shared Function LoadData() As List(Of MotherboardClass)

        ' One MotherboardClass per instance; never Nothing. An exception ends the loop and keeps the
        ' instances added before it.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim motherboard As MotherboardClass
        Dim motherboards As List(Of MotherboardClass) = New List(Of MotherboardClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(MotherboardClass._ManagementQuery)

            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        motherboard = New MotherboardClass
                        Utility.FillProperties(motherboard, managementObject)
                        motherboards.Add(motherboard)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return motherboards

    End Function

End Class
End Namespace
