Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OperatingSystemInfo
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtName = New SystemInfo.TextBoxEx()
        Me.txtVersion = New SystemInfo.TextBoxEx()
        Me.txtServicePack = New SystemInfo.TextBoxEx()
        Me.txtArchitecture = New SystemInfo.TextBoxEx()
        Me.txtSerialNumber = New SystemInfo.TextBoxEx()
        Me.txtInstallDate = New SystemInfo.TextBoxEx()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Version"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "Service Pack"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Architecture"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "Serial Number"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "Install Date"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(122, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(289, 21)
        Me.txtName.TabIndex = 0
        '
        'txtVersion
        '
        Me.txtVersion.Location = New System.Drawing.Point(122, 38)
        Me.txtVersion.Name = "txtVersion"
        Me.txtVersion.ReadOnly = True
        Me.txtVersion.Size = New System.Drawing.Size(289, 21)
        Me.txtVersion.TabIndex = 1
        '
        'txtServicePack
        '
        Me.txtServicePack.Location = New System.Drawing.Point(122, 64)
        Me.txtServicePack.Name = "txtServicePack"
        Me.txtServicePack.ReadOnly = True
        Me.txtServicePack.Size = New System.Drawing.Size(289, 21)
        Me.txtServicePack.TabIndex = 2
        '
        'txtArchitecture
        '
        Me.txtArchitecture.Location = New System.Drawing.Point(122, 90)
        Me.txtArchitecture.Name = "txtArchitecture"
        Me.txtArchitecture.ReadOnly = True
        Me.txtArchitecture.Size = New System.Drawing.Size(289, 21)
        Me.txtArchitecture.TabIndex = 3
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Location = New System.Drawing.Point(122, 116)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.ReadOnly = True
        Me.txtSerialNumber.Size = New System.Drawing.Size(289, 21)
        Me.txtSerialNumber.TabIndex = 4
        '
        'txtInstallDate
        '
        Me.txtInstallDate.Location = New System.Drawing.Point(122, 142)
        Me.txtInstallDate.Name = "txtInstallDate"
        Me.txtInstallDate.ReadOnly = True
        Me.txtInstallDate.Size = New System.Drawing.Size(289, 21)
        Me.txtInstallDate.TabIndex = 5
        '
        'OperatingSystemInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(426, 253)
        Me.Controls.Add(Me.txtInstallDate)
        Me.Controls.Add(Me.txtSerialNumber)
        Me.Controls.Add(Me.txtArchitecture)
        Me.Controls.Add(Me.txtServicePack)
        Me.Controls.Add(Me.txtVersion)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "OperatingSystemInfo"
        Me.Text = " Info"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.txtVersion, 0)
        Me.Controls.SetChildIndex(Me.txtServicePack, 0)
        Me.Controls.SetChildIndex(Me.txtArchitecture, 0)
        Me.Controls.SetChildIndex(Me.txtSerialNumber, 0)
        Me.Controls.SetChildIndex(Me.txtInstallDate, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtName As SystemInfo.TextBoxEx
    Friend WithEvents txtVersion As SystemInfo.TextBoxEx
    Friend WithEvents txtServicePack As SystemInfo.TextBoxEx
    Friend WithEvents txtArchitecture As SystemInfo.TextBoxEx
    Friend WithEvents txtSerialNumber As SystemInfo.TextBoxEx
    Friend WithEvents txtInstallDate As SystemInfo.TextBoxEx
End Class
End Namespace
