Namespace SystemInfo
''' <summary>
''' Form used to edit the data in the SevenForums' site. This page can be used to set the user's system details
''' </summary>
Public Class SevenForums
    ''' <summary>
    ''' Set Info later works on whatever page the browser is showing then, not only this one.
    ''' </summary>
    Private Sub SevenForums_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Open the web browser with a page that allows system info editing
        wbSevenforums.Navigate("http://www.sevenforums.com/profile.php?do=extra")
    End Sub

    Private Sub btnSetInfo_Click(sender As Object, e As EventArgs) Handles btnSetInfo.Click
        ' Get all the input and text area elements in the current document
        SetInfo(wbSevenforums.Document.GetElementsByTagName("input"))
        ' Some profile fields are text areas rather than inputs, so both element types are
        ' scanned.
        SetInfo(wbSevenforums.Document.GetElementsByTagName("textarea"))
    End Sub

    ''' <summary>
    ''' Sets the info in the current HTML document
    ''' </summary>
    Private Sub SetInfo(theElementCollection As HtmlElementCollection)
        '  Go through the group of input elements in the document
        Dim theElement As HtmlElement
        Dim theName As String
        For Each theElement In theElementCollection
            ' An element with no name attribute gives an empty string, which matches no case.
            theName = theElement.GetAttribute("name").ToString

            ' Matching uses exact form field names; if the page renames a field, it is left
            ' unchanged.
            Select Case theName
                Case "userfield[field6]"
                    ' Set the software field in the HTML document
                    theElement.SetAttribute("Value", Utility.GetOperatingSystemDataSummary())
                Case "userfield[field7]"
                    ' Set the CPU field in the HTML document
                    theElement.SetAttribute("Value", Utility.GetProcessorDataSummary())
                Case "userfield[field8]"
                    ' Set the motherboards field in the HTML document
                    theElement.SetAttribute("Value", Utility.GetMotherboardDataSummary())
                Case "userfield[field9]"
                    ' Set the RAM field in the HTML document
                    theElement.SetAttribute("Value", Utility.GetMemoryDataSummary())
                Case "userfield[field10]"
                    ' Set the graphic card field in the HTML document
                    theElement.SetAttribute("Value", Utility.GetVideoDataSummary())
                Case "userfield[field11]"
                    ' Set the sound card field in the HTML document
                    theElement.SetAttribute("Value", Utility.GetSoundCardDataSummary())
                Case "userfield[field12]"
                ' Each Case is matched on its own with no fall-through, so only field13 gets the
                ' screen resolution.
                Case "userfield[field13]"
                    ' Set the screen resolution field in the HTML document
                    theElement.SetAttribute("Value", Utility.GetScreenResolutionDataSummary())
                Case "userfield[field14]"
                    ' Set the hard disk field in the HTML document
                    theElement.SetAttribute("Value", Utility.GetHardDiskDataSummary())
                Case "userfield[field18]"
                Case "userfield[field19]"
            End Select
        Next
    End Sub
End Class
End Namespace
