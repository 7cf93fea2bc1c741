Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BIOSInfo
    Inherits InfoFormModel

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtManufacturer = New SystemInfo.TextBoxEx()
        Me.txtName = New SystemInfo.TextBoxEx()
        Me.txtReleaseDate = New SystemInfo.TextBoxEx()
        Me.txtSerialNumber = New SystemInfo.TextBoxEx()
        Me.txtSMBIOSBIOSVersion = New SystemInfo.TextBoxEx()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Manufacturer"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "Release Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Serial Number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "SMBIOS Version"
        '
        'txtManufacturer
        '
        Me.txtManufacturer.Location = New System.Drawing.Point(122, 12)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.ReadOnly = True
        Me.txtManufacturer.Size = New System.Drawing.Size(289, 21)
        Me.txtManufacturer.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(122, 38)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(289, 21)
        Me.txtName.TabIndex = 1
        '
        'txtReleaseDate
        '
        Me.txtReleaseDate.Location = New System.Drawing.Point(122, 64)
        Me.txtReleaseDate.Name = "txtReleaseDate"
        Me.txtReleaseDate.ReadOnly = True
        Me.txtReleaseDate.Size = New System.Drawing.Size(289, 21)
        Me.txtReleaseDate.TabIndex = 2
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Location = New System.Drawing.Point(122, 90)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.ReadOnly = True
        Me.txtSerialNumber.Size = New System.Drawing.Size(289, 21)
        Me.txtSerialNumber.TabIndex = 3
        '
        'txtSMBIOSBIOSVersion
        '
        Me.txtSMBIOSBIOSVersion.Location = New System.Drawing.Point(122, 116)
        Me.txtSMBIOSBIOSVersion.Name = "txtSMBIOSBIOSVersion"
        Me.txtSMBIOSBIOSVersion.ReadOnly = True
        Me.txtSMBIOSBIOSVersion.Size = New System.Drawing.Size(289, 21)
        Me.txtSMBIOSBIOSVersion.TabIndex = 4
        '
        'BIOSInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(426, 227)
        Me.Controls.Add(Me.txtSMBIOSBIOSVersion)
        Me.Controls.Add(Me.txtSerialNumber)
        Me.Controls.Add(Me.txtReleaseDate)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtManufacturer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "BIOSInfo"
        Me.Text = " Info"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtManufacturer, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.txtReleaseDate, 0)
        Me.Controls.SetChildIndex(Me.txtSerialNumber, 0)
        Me.Controls.SetChildIndex(Me.txtSMBIOSBIOSVersion, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtManufacturer As SystemInfo.TextBoxEx
    Friend WithEvents txtName As SystemInfo.TextBoxEx
    Friend WithEvents txtReleaseDate As SystemInfo.TextBoxEx
    Friend WithEvents txtSerialNumber As SystemInfo.TextBoxEx
    Friend WithEvents txtSMBIOSBIOSVersion As SystemInfo.TextBoxEx
End Class
End Namespace
