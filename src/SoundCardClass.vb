Imports System.Management

Namespace SystemInfo
Public Class SoundCardClass

#Region "Variables"

    ''' <summary>
    ''' Declared above _ManagementQuery, whose initializer reads it.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_SoundDevice"

    ''' <summary>
    ''' "SELECT * FROM Win32_SoundDevice", which requests every property of each instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _Manufacturer As String
    Private _Name As String

#End Region

#Region "Properties"

    ''' <summary>
    ''' Manufacturer of the sound device.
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
    ''' Label by which the sound device is known.
    ''' </summary>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(ByVal value As String)
            Me._Name = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of SoundCardClass)

        ' One SoundCardClass per instance; never Nothing. An exception ends the loop and keeps the
        ' instances added before it.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim soundCard As SoundCardClass
        Dim soundCards As List(Of SoundCardClass) = New List(Of SoundCardClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(SoundCardClass._ManagementQuery)

            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        soundCard = New SoundCardClass
                        Utility.FillProperties(soundCard, managementObject)
                        soundCards.Add(soundCard)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return soundCards

    End Function

End Class
End Namespace
