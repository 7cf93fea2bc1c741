Namespace SystemInfo
''' <summary>
''' Start of the program and the WMI data that the forms and Utility read.
''' </summary>
Public Module mdlMain

#Region "Data"

    Public ProcessorData As List(Of ProcessorClass)
    Public MotherboardData As List(Of MotherboardClass)
    Public BIOSData As List(Of BIOSClass)
    Public MemoryData As List(Of MemoryClass)
    Public HardDiskData As List(Of HardDiskClass)
    Public LogicalDiskData As List(Of LogicalDiskClass)
    Public SoundCardData As List(Of SoundCardClass)
    Public VideoData As List(Of VideoClass)
    Public NetworkData As List(Of NetworkClass)
    Public NetworkConfigurationData As List(Of NetworkConfigurationClass)
    Public OperatingSystemData As List(Of OperatingSystemClass)

#End Region

    ''' <summary>
    ''' Loads the data behind the splash, then runs the main window until it closes.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(LoadData())
    End Sub

    ''' <summary>
    ''' Shows the Loading splash while every list is filled from its class's LoadData(), one step of
    ''' the progress bar each, then closes the splash and returns the main window.
    ''' </summary>
    Public Function LoadData() As Main
        Dim loading As New Loading
        loading.pbLoading.Maximum = 11
        loading.pbLoading.Step = 1
        loading.Show()

        ProcessorData = ProcessorClass.LoadData()
        AdvanceLoading(loading)
        MotherboardData = MotherboardClass.LoadData()
        AdvanceLoading(loading)
        BIOSData = BIOSClass.LoadData()
        AdvanceLoading(loading)
        MemoryData = MemoryClass.LoadData()
        AdvanceLoading(loading)
        HardDiskData = HardDiskClass.LoadData()
        AdvanceLoading(loading)
        LogicalDiskData = LogicalDiskClass.LoadData()
        AdvanceLoading(loading)
        SoundCardData = SoundCardClass.LoadData()
        AdvanceLoading(loading)
        VideoData = VideoClass.LoadData()
        AdvanceLoading(loading)
        NetworkData = NetworkClass.LoadData()
        AdvanceLoading(loading)
        NetworkConfigurationData = NetworkConfigurationClass.LoadData()
        AdvanceLoading(loading)
        OperatingSystemData = OperatingSystemClass.LoadData()
        AdvanceLoading(loading)

        loading.Close()
        Return New Main
    End Function

    ''' <summary>
    ''' Moves the splash's progress bar one step and lets the splash paint, as no message loop runs yet.
    ''' </summary>
    Private Sub AdvanceLoading(ByVal loading As Loading)
        loading.pbLoading.PerformStep()
        Application.DoEvents()
    End Sub

End Module
End Namespace
