' STAND-IN for Windows' WMI (System.Management), which Mono leaves unimplemented. It holds only the
' members that System Info calls. It answers "SELECT * FROM <class>" with the instances written in the
' plain text file that the environment variable WMI_DATA_FILE names:
'   [Win32_BIOS]                 starts an instance of a class
'   Manufacturer=Example Inc.    a property, its value as text
'   IPAddress={192.0.2.10, ::1}  a list property, given back as a string array
'   SerialNumber=                a property that holds nothing

''' <summary>
''' Runs a WQL query against the data file that WMI_DATA_FILE names.
''' </summary>
Public Class ManagementObjectSearcher
    Implements IDisposable

    Private ReadOnly _QueryString As String

    Public Sub New(ByVal queryString As String)
        Me._QueryString = queryString
    End Sub

    ''' <summary>
    ''' The instances of the class named after FROM, in file order; none when the file holds none.
    ''' </summary>
    Public Function [Get]() As ManagementObjectCollection
        Dim className As String = Me._QueryString.Substring(Me._QueryString.ToUpperInvariant().IndexOf(" FROM ") + 6).Trim()
        Dim dataFile As String = Environment.GetEnvironmentVariable("WMI_DATA_FILE")
        If String.IsNullOrEmpty(dataFile) Then
            Throw New InvalidOperationException("WMI_DATA_FILE names no WMI data file.")
        End If

        Dim instances As New ManagementObjectCollection
        Dim instance As ManagementObject = Nothing
        For Each line As String In IO.File.ReadAllLines(dataFile)
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                ' Lines after the header of another class belong to no instance of this one.
                instance = Nothing
                If String.Equals(line.Substring(1, line.Length - 2), className, StringComparison.OrdinalIgnoreCase) Then
                    instance = New ManagementObject
                    instances.Add(instance)
                End If
            ElseIf instance IsNot Nothing AndAlso line.Contains("=") Then
                Dim name As String = line.Substring(0, line.IndexOf("="c)).Trim()
                Dim text As String = line.Substring(line.IndexOf("="c) + 1).Trim()
                Dim value As Object = text
                If text.Length = 0 Then
                    value = Nothing
                ElseIf text.StartsWith("{") AndAlso text.EndsWith("}") Then
                    value = Array.ConvertAll(text.Substring(1, text.Length - 2).Split(","c), Function(item) item.Trim())
                End If
                instance.Properties.Add(New PropertyData(name, value))
            End If
        Next
        Return instances
    End Function

    ''' <summary>
    ''' Holds nothing to release: the data file is read and closed within Get.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class

''' <summary>
''' The instances that a query returns.
''' </summary>
Public Class ManagementObjectCollection
    Inherits List(Of ManagementObject)
    Implements IDisposable

    ''' <summary>
    ''' Holds nothing to release.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class

''' <summary>
''' One instance of a WMI class.
''' </summary>
Public Class ManagementObject
    Implements IDisposable

    Private ReadOnly _Properties As New PropertyDataCollection

    Public ReadOnly Property Properties() As PropertyDataCollection
        Get
            Return Me._Properties
        End Get
    End Property

    ''' <summary>
    ''' Holds nothing to release.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class

''' <summary>
''' The properties of one instance.
''' </summary>
Public Class PropertyDataCollection
    Inherits List(Of PropertyData)
End Class

''' <summary>
''' One property of an instance: its name and its value, Nothing when it holds none.
''' </summary>
Public Class PropertyData

    Private ReadOnly _Name As String
    Private ReadOnly _Value As Object

    Public Sub New(ByVal name As String, ByVal value As Object)
        Me._Name = name
        Me._Value = value
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return Me._Name
        End Get
    End Property

    Public ReadOnly Property Value() As Object
        Get
            Return Me._Value
        End Get
    End Property

End Class
