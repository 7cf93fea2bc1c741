Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LogicalDiskInfo
    Inherits SystemInfo.InfoFormModel

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDescription = New SystemInfo.TextBoxEx()
        Me.txtVolumeName = New SystemInfo.TextBoxEx()
        Me.txtDeviceID = New SystemInfo.TextBoxEx()
        Me.txtDriveType = New SystemInfo.TextBoxEx()
        Me.txtMediaType = New SystemInfo.TextBoxEx()
        Me.txtFileSystem = New SystemInfo.TextBoxEx()
        Me.txtSize = New SystemInfo.TextBoxEx()
        Me.txtVolumeSerialNumber = New SystemInfo.TextBoxEx()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Device ID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Drive Type"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Media Type"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "File System"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Size"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 197)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Serial Number"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Volume Name"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(118, 38)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(296, 21)
        Me.txtDescription.TabIndex = 1
        '
        'txtVolumeName
        '
        Me.txtVolumeName.Location = New System.Drawing.Point(118, 64)
        Me.txtVolumeName.Name = "txtVolumeName"
        Me.txtVolumeName.ReadOnly = True
        Me.txtVolumeName.Size = New System.Drawing.Size(296, 21)
        Me.txtVolumeName.TabIndex = 2
        '
        'txtDeviceID
        '
        Me.txtDeviceID.Location = New System.Drawing.Point(118, 12)
        Me.txtDeviceID.Name = "txtDeviceID"
        Me.txtDeviceID.ReadOnly = True
        Me.txtDeviceID.Size = New System.Drawing.Size(109, 21)
        Me.txtDeviceID.TabIndex = 0
        '
        'txtDriveType
        '
        Me.txtDriveType.Location = New System.Drawing.Point(118, 90)
        Me.txtDriveType.Name = "txtDriveType"
        Me.txtDriveType.ReadOnly = True
        Me.txtDriveType.Size = New System.Drawing.Size(296, 21)
        Me.txtDriveType.TabIndex = 3
        '
        'txtMediaType
        '
        Me.txtMediaType.Location = New System.Drawing.Point(118, 116)
        Me.txtMediaType.Name = "txtMediaType"
        Me.txtMediaType.ReadOnly = True
        Me.txtMediaType.Size = New System.Drawing.Size(296, 21)
        Me.txtMediaType.TabIndex = 4
        '
        'txtFileSystem
        '
        Me.txtFileSystem.Location = New System.Drawing.Point(118, 142)
        Me.txtFileSystem.Name = "txtFileSystem"
        Me.txtFileSystem.ReadOnly = True
        Me.txtFileSystem.Size = New System.Drawing.Size(296, 21)
        Me.txtFileSystem.TabIndex = 5
        '
        'txtSize
        '
        Me.txtSize.Location = New System.Drawing.Point(118, 168)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.ReadOnly = True
        Me.txtSize.Size = New System.Drawing.Size(109, 21)
        Me.txtSize.TabIndex = 6
        '
        'txtVolumeSerialNumber
        '
        Me.txtVolumeSerialNumber.Location = New System.Drawing.Point(118, 194)
        Me.txtVolumeSerialNumber.Name = "txtVolumeSerialNumber"
        Me.txtVolumeSerialNumber.ReadOnly = True
        Me.txtVolumeSerialNumber.Size = New System.Drawing.Size(201, 21)
        Me.txtVolumeSerialNumber.TabIndex = 7
        '
        'LogicalDiskInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(426, 256)
        Me.Controls.Add(Me.txtVolumeSerialNumber)
        Me.Controls.Add(Me.txtSize)
        Me.Controls.Add(Me.txtFileSystem)
        Me.Controls.Add(Me.txtMediaType)
        Me.Controls.Add(Me.txtDriveType)
        Me.Controls.Add(Me.txtDeviceID)
        Me.Controls.Add(Me.txtVolumeName)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "LogicalDiskInfo"
        Me.Text = " Info"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtVolumeName, 0)
        Me.Controls.SetChildIndex(Me.txtDeviceID, 0)
        Me.Controls.SetChildIndex(Me.txtDriveType, 0)
        Me.Controls.SetChildIndex(Me.txtMediaType, 0)
        Me.Controls.SetChildIndex(Me.txtFileSystem, 0)
        Me.Controls.SetChildIndex(Me.txtSize, 0)
        Me.Controls.SetChildIndex(Me.txtVolumeSerialNumber, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As TextBoxEx
    Friend WithEvents txtVolumeName As TextBoxEx
    Friend WithEvents txtDeviceID As TextBoxEx
    Friend WithEvents txtDriveType As TextBoxEx
    Friend WithEvents txtMediaType As TextBoxEx
    Friend WithEvents txtFileSystem As TextBoxEx
    Friend WithEvents txtSize As TextBoxEx
    Friend WithEvents txtVolumeSerialNumber As TextBoxEx
End Class
End Namespace
