Imports System.Management

Namespace SystemInfo
''' <summary>
''' Helpers shared by the data classes, the Info forms and the summaries of the main window.
''' </summary>
Public Module Utility

#Region "WMI"

    ''' <summary>
    ''' Sets each property of row that the WMI object carries, converted to the property's type. A
    ''' property that the object lacks, or holds as Nothing, keeps its default.
    ''' </summary>
    Public Sub FillProperties(ByVal row As Object, ByVal managementObject As ManagementObject)
        For Each data As PropertyData In managementObject.Properties
            Dim rowProperty As Reflection.PropertyInfo = row.GetType().GetProperty(data.Name)
            If rowProperty IsNot Nothing AndAlso data.Value IsNot Nothing Then
                ' Real WMI gives typed values and the stand-in gives text; both convert alike.
                rowProperty.SetValue(row, Convert.ChangeType(data.Value, rowProperty.PropertyType, Globalization.CultureInfo.InvariantCulture), Nothing)
            End If
        Next
    End Sub

#End Region

#Region "Formatting"

    ''' <summary>
    ''' A size as readable text, for example "512 MB" or "1.5 GB". The size is a byte count, or a
    ''' count of kilobytes when inKilobytes is True.
    ''' </summary>
    Public Function GetSize(ByVal size As ULong, ByVal inKilobytes As Boolean) As String
        Dim units() As String = {"bytes", "KB", "MB", "GB", "TB"}
        Dim unit As Integer = If(inKilobytes, 1, 0)
        Dim value As Double = size
        While value >= 1024 AndAlso unit < units.Length - 1
            value /= 1024
            unit += 1
        End While
        Return String.Format("{0:0.##} {1}", value, units(unit))
    End Function

    ''' <summary>
    ''' A WMI date such as "20190315000000.000000+000" as a short date; Nothing or an empty date
    ''' gives an empty text.
    ''' </summary>
    Public Function ToFormattedDate(ByVal wmiDate As String) As String
        If String.IsNullOrEmpty(wmiDate) Then
            Return String.Empty
        End If
        Return Date.ParseExact(wmiDate.Substring(0, 8), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture).ToShortDateString()
    End Function

#End Region

#Region "Summaries"

    ' Each summary is one line from mdlMain's lists, and an empty text when the component has no
    ' instance.

    ''' <summary>
    ''' The first processor's name.
    ''' </summary>
    Public Function GetProcessorDataSummary() As String
        If mdlMain.ProcessorData.Count = 0 Then
            Return String.Empty
        End If
        Return mdlMain.ProcessorData(0).Name
    End Function

    ''' <summary>
    ''' The motherboard's manufacturer and product.
    ''' </summary>
    Public Function GetMotherboardDataSummary() As String
        If mdlMain.MotherboardData.Count = 0 Then
            Return String.Empty
        End If
        With mdlMain.MotherboardData(0)
            Return String.Format("{0} {1}", .Manufacturer, .Product)
        End With
    End Function

    ''' <summary>
    ''' The BIOS's manufacturer, version and release date.
    ''' </summary>
    Public Function GetBIOSDataSummary() As String
        If mdlMain.BIOSData.Count = 0 Then
            Return String.Empty
        End If
        With mdlMain.BIOSData(0)
            Return String.Format("{0} {1} ({2})", .Manufacturer, .SMBIOSBIOSVersion, ToFormattedDate(.ReleaseDate))
        End With
    End Function

    ''' <summary>
    ''' The capacity of all memory modules together.
    ''' </summary>
    Public Function GetMemoryDataSummary() As String
        If mdlMain.MemoryData.Count = 0 Then
            Return String.Empty
        End If
        Dim totalCapacity As ULong
        For Each memory As MemoryClass In mdlMain.MemoryData
            totalCapacity += memory.Capacity
        Next
        Return GetSize(totalCapacity, False)
    End Function

    ''' <summary>
    ''' The memory that the operating system can use.
    ''' </summary>
    Public Function GetUsableMemoryDataSummary() As String
        If mdlMain.OperatingSystemData.Count = 0 Then
            Return String.Empty
        End If
        Return GetSize(mdlMain.OperatingSystemData(0).TotalVisibleMemorySize, True)
    End Function

    ''' <summary>
    ''' The first hard disk's model and size.
    ''' </summary>
    Public Function GetHardDiskDataSummary() As String
        If mdlMain.HardDiskData.Count = 0 Then
            Return String.Empty
        End If
        With mdlMain.HardDiskData(0)
            Return String.Format("{0} ({1})", .Model, GetSize(.Size, False))
        End With
    End Function

    ''' <summary>
    ''' The first sound card's name.
    ''' </summary>
    Public Function GetSoundCardDataSummary() As String
        If mdlMain.SoundCardData.Count = 0 Then
            Return String.Empty
        End If
        Return mdlMain.SoundCardData(0).Name
    End Function

    ''' <summary>
    ''' The first video controller's name.
    ''' </summary>
    Public Function GetVideoDataSummary() As String
        If mdlMain.VideoData.Count = 0 Then
            Return String.Empty
        End If
        Return mdlMain.VideoData(0).Name
    End Function

    ''' <summary>
    ''' The operating system's name and architecture.
    ''' </summary>
    Public Function GetOperatingSystemDataSummary() As String
        If mdlMain.OperatingSystemData.Count = 0 Then
            Return String.Empty
        End If
        With mdlMain.OperatingSystemData(0)
            Return String.Format("{0} {1}", .Caption, .OSArchitecture)
        End With
    End Function

    ''' <summary>
    ''' The first video controller's current resolution.
    ''' </summary>
    Public Function GetScreenResolutionDataSummary() As String
        If mdlMain.VideoData.Count = 0 Then
            Return String.Empty
        End If
        With mdlMain.VideoData(0)
            Return String.Format("{0} x {1}", .CurrentHorizontalResolution, .CurrentVerticalResolution)
        End With
    End Function

#End Region

End Module
End Namespace
