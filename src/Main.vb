' Shows a one-line summary for each hardware and operating system area, and opens a detailed
' window for whichever area the user picks. On Load, each picture box gets its resource image and
' then LoadSummary fills the summary text boxes from shared Utility functions. Each detail handler
' is wired to both a picture box click and a menu item. It creates its window in a Using block,
' shows it modally with this form as owner, and disposes it when the window closes. The link
' handler reads a user setting to choose between an in-app dialog and the web browser.
Namespace SystemInfo
Public Class Main

#Region " GUI Methods "

    ''' <summary>Handles the Load event of the frmMain control.</summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.SystemInfo

        ' StretchImage scales the resource bitmap to the box size, whatever the bitmap's own pixel
        ' size, so images of different sizes all fill their boxes. The same two steps, setting the
        ' size mode and then assigning the image, repeat for every device box below.
        pbCPU.SizeMode = PictureBoxSizeMode.StretchImage
        pbCPU.Image = My.Resources.CPU

        pbMotherboard.SizeMode = PictureBoxSizeMode.StretchImage
        pbMotherboard.Image = My.Resources.Motherboard

        pbBIOS.SizeMode = PictureBoxSizeMode.StretchImage
        pbBIOS.Image = My.Resources.BIOS

        pbMemory.SizeMode = PictureBoxSizeMode.StretchImage
        pbMemory.Image = My.Resources.Memory

        pbHardDisk.SizeMode = PictureBoxSizeMode.StretchImage
        pbHardDisk.Image = My.Resources.HardDrive

        pbLogicalDisk.SizeMode = PictureBoxSizeMode.StretchImage
        pbLogicalDisk.Image = My.Resources.LogicalDisk

        pbSoundCard.SizeMode = PictureBoxSizeMode.StretchImage
        pbSoundCard.Image = My.Resources.SoundCard

        pbGraphics.SizeMode = PictureBoxSizeMode.StretchImage
        pbGraphics.Image = My.Resources.VideoCard

        pbNetwork.SizeMode = PictureBoxSizeMode.StretchImage
        pbNetwork.Image = My.Resources.Network

        pbOperatingSystem.SizeMode = PictureBoxSizeMode.StretchImage
        pbOperatingSystem.Image = My.Resources.Windows

        ' Summaries are filled last, after the icons. Load runs before the form is first
        ' displayed, so every Utility call below finishes on the UI thread before the window
        ' appears.
        Me.LoadSummary()

    End Sub

    ''' <summary>Loads the summary.</summary>
    Private Sub LoadSummary()

        ' Each box gets the string returned by its matching Utility function. Total and usable
        ' memory go to two separate boxes, filled by two different calls.
        txtCPUSummary.Text = Utility.GetProcessorDataSummary()
        txtMotherboardSummary.Text = Utility.GetMotherboardDataSummary()
        txtBIOSSummary.Text = Utility.GetBIOSDataSummary()
        txtTotalMemorySummary.Text = Utility.GetMemoryDataSummary()
        txtHardDiskSummary.Text = Utility.GetHardDiskDataSummary()
        txtSoundCardSummary.Text = Utility.GetSoundCardDataSummary()
        txtVideoSummary.Text = Utility.GetVideoDataSummary()
        txtOSSummary.Text = Utility.GetOperatingSystemDataSummary()
        txtUsableMemorySummary.Text = Utility.GetUsableMemoryDataSummary()

    End Sub

    ''' <summary>Handles the keypress of the form.</summary>
    Private Sub frmMain_KeyPress(ByVal sender As Object,
                                 ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                                 Handles MyBase.KeyPress

        ' The form has KeyPreview set, so it sees every key before the focused control does.
        ' Only Esc is marked handled; other keys still reach the read-only summary boxes, so
        ' their text can be copied.

        ' No key other than Esc has an action.
        Select Case Asc(e.KeyChar)

            ' Asc returns the character code, and Esc arrives as code 27. That is the same numeric
            ' value as Keys.Escape, so comparing a character code with the Keys enum matches this
            ' key. Setting Handled before closing keeps the key from being processed further.
            Case Keys.Escape 'Close form - Esc
                e.Handled = True
                Me.Close()

        End Select

    End Sub

    ''' <summary>Closes the form.</summary>
    Private Sub miExit_Click(ByVal sender As System.Object,
                             ByVal e As System.EventArgs) Handles miExit.Click

        ' Close raises the form's closing events, so any FormClosing handler still runs before the
        ' window goes away.
        Me.Close()

    End Sub

    ''' <summary>Shows the about form.</summary>
    Private Sub miAbout_Click(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles miAbout.Click

        ' A form shown with ShowDialog is not disposed when it closes, so the Using block disposes
        ' it once ShowDialog returns. Passing Me makes the main form the owner, which keeps the
        ' dialog above it and blocks input to it until the dialog is dismissed.
        Using about As New About
            about.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the settings form.</summary>
    Private Sub miSettings_Click(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) Handles miSettings.Click

        ' Same modal-and-dispose pattern as the About window. A new Settings instance is created
        ' on every click.
        Using setting As New Settings
            setting.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the CPU Info form.</summary>
    Private Sub CPUInfos(ByVal sender As System.Object,
                         ByVal e As System.EventArgs) Handles pbCPU.Click,
                                                              miCPU.Click

        ' The handler serves both the picture box and the menu item. Sender is not read, so both
        ' paths behave identically.
        Using cpuInfo As ProcessorInfo = New ProcessorInfo
            cpuInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the hard disk form.</summary>
    Private Sub HardDiskInfos(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles pbHardDisk.Click,
                                                                   miHardDisk.Click

        Using hardDiskInfo As HardDiskInfo = New HardDiskInfo
            hardDiskInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the logical disk form.</summary>
    Private Sub LogicalDiskInfos(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) Handles pbLogicalDisk.Click,
                                                                      miLogicalDisk.Click

        ' Logical disks have a picture box and a detail window but no summary text box, so
        ' LoadSummary has no matching call for them.
        Using logicalDiskInfo As LogicalDiskInfo = New LogicalDiskInfo
            logicalDiskInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the motherboard form.</summary>
    Private Sub MotherboardInfos(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) Handles pbMotherboard.Click,
                                                                      miMotherboard.Click

        Using motherboardInfo As MotherboardInfo = New MotherboardInfo
            motherboardInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the bios form.</summary>
    Private Sub BIOSInfos(ByVal sender As System.Object,
                          ByVal e As System.EventArgs) Handles pbBIOS.Click,
                                                               miBIOS.Click

        Using biosInfo As BIOSInfo = New BIOSInfo
            biosInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the memory form.</summary>
    Private Sub MemoryInfos(ByVal sender As System.Object,
                            ByVal e As System.EventArgs) Handles pbMemory.Click,
                                                                 miMemory.Click

        Using memoryInfo As MemoryInfo = New MemoryInfo
            memoryInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the sound card form.</summary>
    Private Sub SoundCardInfos(ByVal sender As System.Object,
                               ByVal e As System.EventArgs) Handles pbSoundCard.Click,
                                                                    miSoundCard.Click

        Using soundCardInfo As SoundCardInfo = New SoundCardInfo
            soundCardInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the video card form.</summary>
    Private Sub GraphicsInfos(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles pbGraphics.Click,
                                                                   miGraphics.Click

        Using videocardInfo As VideoCardInfo = New VideoCardInfo
            videocardInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the network form.</summary>
    Private Sub NetworkInfos(ByVal sender As System.Object,
                             ByVal e As System.EventArgs) Handles pbNetwork.Click,
                                                                  miNetwork.Click

        ' Network likewise has no summary box; its details appear only in this window.
        Using networkInfo As NetworkInfo = New NetworkInfo
            networkInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Shows the operating system form.</summary>
    Private Sub pbOperatingSystem_Click(ByVal sender As System.Object,
                                        ByVal e As System.EventArgs) Handles pbOperatingSystem.Click,
                                                                             miOperatingSystem.Click

        ' The handler is named after the picture box but also handles the operating system menu
        ' item.
        Using operatingSystemInfo As OperatingSystemInfo = New OperatingSystemInfo
            operatingSystemInfo.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>Handles the browser redirection.</summary>
    Private Sub lnkSFSystemSpecs_LinkClicked(ByVal sender As Object,
                                             ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSFSystemSpecs.LinkClicked

        ' The AutoCompileInfo user setting decides the route. When it is True, an in-app dialog is
        ' shown modally. Any other value opens a web page outside the application.
        If (My.Settings.AutoCompileInfo = True) Then
            Using sevenForums As New SevenForums
                sevenForums.ShowDialog(Me)
            End Using
        Else
            ' Passing a web address to Process.Start lets the shell open it in the user's default
            ' browser. This form does not wait for the browser or track it afterwards.
            Process.Start("http://www.sevenforums.com/profile.php?do=extra")
        End If

    End Sub

#End Region

End Class
End Namespace
