Imports System.Management

Namespace SystemInfo
Public Class VideoClass

#Region "Variables"

    ''' <summary>
    ''' Declared above _ManagementQuery, whose initializer reads it.
    ''' </summary>
    Private Shared ReadOnly _WMIClassName As String = "Win32_VideoController"

    ''' <summary>
    ''' "SELECT * FROM Win32_VideoController", which requests every property of each instance.
    ''' </summary>
    Private Shared ReadOnly _ManagementQuery As String = String.Format("SELECT * FROM {0}", _WMIClassName)

    Private _DeviceID As String
    Private _Name As String
    Private _VideoProcessor As String
    Private _CurrentHorizontalResolution As UInteger
    Private _CurrentVerticalResolution As UInteger
    Private _CurrentBitsPerPixel As UInteger
    Private _CurrentNumberOfColors As ULong
    Private _CurrentRefreshRate As UInteger
    Private _VideoModeDescription As String
    Private _MinRefreshRate As UInteger
    Private _MaxRefreshRate As UInteger
    Private _DriverVersion As String
    Private _DriverDate As String

#End Region

#Region "Properties"

    ''' <summary>
    ''' Identifier of the video controller.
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
    ''' Label by which the video controller is known.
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
    ''' Free-form string describing the video processor.
    ''' </summary>
    Public Property VideoProcessor() As String
        Get
            Return Me._VideoProcessor
        End Get
        Set(ByVal value As String)
            Me._VideoProcessor = value
        End Set
    End Property
    ''' <summary>
    ''' Current number of horizontal pixels.
    ''' </summary>
    Public Property CurrentHorizontalResolution() As UInteger
        Get
            Return Me._CurrentHorizontalResolution
        End Get
        Set(ByVal value As UInteger)
            Me._CurrentHorizontalResolution = value
        End Set
    End Property
    ''' <summary>
    ''' Current number of vertical pixels.
    ''' </summary>
    Public Property CurrentVerticalResolution() As UInteger
        Get
            Return Me._CurrentVerticalResolution
        End Get
        Set(ByVal value As UInteger)
            Me._CurrentVerticalResolution = value
        End Set
    End Property
    ''' <summary>
    ''' Number of bits used to display each pixel.
    ''' </summary>
    Public Property CurrentBitsPerPixel() As UInteger
        Get
            Return Me._CurrentBitsPerPixel
        End Get
        Set(ByVal value As UInteger)
            Me._CurrentBitsPerPixel = value
        End Set
    End Property
    ''' <summary>
    ''' Number of colors supported at the current resolution.
    ''' </summary>
    Public Property CurrentNumberOfColors() As ULong
        Get
            Return Me._CurrentNumberOfColors
        End Get
        Set(ByVal value As ULong)
            Me._CurrentNumberOfColors = value
        End Set
    End Property
    ''' <summary>
    ''' Frequency at which the video controller refreshes the image, in hertz.
    ''' </summary>
    Public Property CurrentRefreshRate() As UInteger
        Get
            Return Me._CurrentRefreshRate
        End Get
        Set(ByVal value As UInteger)
            Me._CurrentRefreshRate = value
        End Set
    End Property
    ''' <summary>
    ''' Current resolution, color, and scan mode settings of the video controller.
    ''' </summary>
    Public Property VideoModeDescription() As String
        Get
            Return Me._VideoModeDescription
        End Get
        Set(ByVal value As String)
            Me._VideoModeDescription = value
        End Set
    End Property
    ''' <summary>
    ''' Minimum refresh rate of the video controller, in hertz.
    ''' </summary>
    Public Property MinRefreshRate() As UInteger
        Get
            Return Me._MinRefreshRate
        End Get
        Set(ByVal value As UInteger)
            Me._MinRefreshRate = value
        End Set
    End Property
    ''' <summary>
    ''' Maximum refresh rate of the video controller, in hertz.
    ''' </summary>
    Public Property MaxRefreshRate() As UInteger
        Get
            Return Me._MaxRefreshRate
        End Get
        Set(ByVal value As UInteger)
            Me._MaxRefreshRate = value
        End Set
    End Property
    ''' <summary>
    ''' Version number of the video driver.
    ''' </summary>
    Public Property DriverVersion() As String
        Get
            Return Me._DriverVersion
        End Get
        Set(ByVal value As String)
            Me._DriverVersion = value
        End Set
    End Property
    ''' <summary>
    ''' Last modification date and time of the installed video driver, in the WMI date format.
    ''' </summary>
    Public Property DriverDate() As String
        Get
            Return Me._DriverDate
        End Get
        Set(ByVal value As String)
            Me._DriverDate = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Load data.
    ''' </summary>
    Public Shared Function LoadData() As List(Of VideoClass)

        ' One VideoClass per instance; never Nothing. An exception ends the loop and keeps the
        ' instances added before it.
        Dim managementObjectSearcher As ManagementObjectSearcher = Nothing
        Dim video As VideoClass
        Dim videos As List(Of VideoClass) = New List(Of VideoClass)

        Try
            managementObjectSearcher = New ManagementObjectSearcher(VideoClass._ManagementQuery)

            Using managementObjects As ManagementObjectCollection = managementObjectSearcher.Get()
                For Each managementObject As ManagementObject In managementObjects
                    Using managementObject
                        video = New VideoClass
                        Utility.FillProperties(video, managementObject)
                        videos.Add(video)
                    End Using
                Next
            End Using

        Catch ex As Exception

        Finally
            If managementObjectSearcher IsNot Nothing Then managementObjectSearcher.Dispose()
        End Try

        Return videos

    End Function

End Class
End Namespace
