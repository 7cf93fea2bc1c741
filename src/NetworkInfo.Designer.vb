Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetworkInfo
    Inherits SystemInfo.InfoFormModel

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
        Me.txtManufacturer = New SystemInfo.TextBoxEx()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtName = New SystemInfo.TextBoxEx()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAdapterType = New SystemInfo.TextBoxEx()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMACAddress = New SystemInfo.TextBoxEx()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNetConnectionID = New SystemInfo.TextBoxEx()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNetConnectionStatus = New SystemInfo.TextBoxEx()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtNetEnabled = New SystemInfo.TextBoxEx()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnIPInfo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtManufacturer
        '
        Me.txtManufacturer.Location = New System.Drawing.Point(122, 12)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.ReadOnly = True
        Me.txtManufacturer.Size = New System.Drawing.Size(289, 21)
        Me.txtManufacturer.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 10002
        Me.Label4.Text = "Manufacturer"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(122, 38)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(289, 21)
        Me.txtName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 10004
        Me.Label1.Text = "Name"
        '
        'txtAdapterType
        '
        Me.txtAdapterType.Location = New System.Drawing.Point(122, 64)
        Me.txtAdapterType.Name = "txtAdapterType"
        Me.txtAdapterType.ReadOnly = True
        Me.txtAdapterType.Size = New System.Drawing.Size(289, 21)
        Me.txtAdapterType.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 10006
        Me.Label2.Text = "Adapter Type"
        '
        'txtMACAddress
        '
        Me.txtMACAddress.Location = New System.Drawing.Point(122, 90)
        Me.txtMACAddress.Name = "txtMACAddress"
        Me.txtMACAddress.ReadOnly = True
        Me.txtMACAddress.Size = New System.Drawing.Size(289, 21)
        Me.txtMACAddress.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 10008
        Me.Label3.Text = "MAC Address"
        '
        'txtNetConnectionID
        '
        Me.txtNetConnectionID.Location = New System.Drawing.Point(122, 116)
        Me.txtNetConnectionID.Name = "txtNetConnectionID"
        Me.txtNetConnectionID.ReadOnly = True
        Me.txtNetConnectionID.Size = New System.Drawing.Size(289, 21)
        Me.txtNetConnectionID.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 13)
        Me.Label5.TabIndex = 10010
        Me.Label5.Text = "Connection Name"
        '
        'txtNetConnectionStatus
        '
        Me.txtNetConnectionStatus.Location = New System.Drawing.Point(122, 142)
        Me.txtNetConnectionStatus.Name = "txtNetConnectionStatus"
        Me.txtNetConnectionStatus.ReadOnly = True
        Me.txtNetConnectionStatus.Size = New System.Drawing.Size(289, 21)
        Me.txtNetConnectionStatus.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 10012
        Me.Label6.Text = "Connection Status"
        '
        'txtNetEnabled
        '
        Me.txtNetEnabled.Location = New System.Drawing.Point(122, 168)
        Me.txtNetEnabled.Name = "txtNetEnabled"
        Me.txtNetEnabled.ReadOnly = True
        Me.txtNetEnabled.Size = New System.Drawing.Size(289, 21)
        Me.txtNetEnabled.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 10014
        Me.Label7.Text = "Enabled"
        '
        'btnIPInfo
        '
        Me.btnIPInfo.Location = New System.Drawing.Point(336, 195)
        Me.btnIPInfo.Name = "btnIPInfo"
        Me.btnIPInfo.Size = New System.Drawing.Size(75, 23)
        Me.btnIPInfo.TabIndex = 7
        Me.btnIPInfo.Text = "IP Info"
        Me.btnIPInfo.UseVisualStyleBackColor = True
        '
        'NetworkInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(426, 289)
        Me.Controls.Add(Me.btnIPInfo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtNetEnabled)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtNetConnectionStatus)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtNetConnectionID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMACAddress)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAdapterType)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtManufacturer)
        Me.Controls.Add(Me.Label4)
        Me.Name = "NetworkInfo"
        Me.Text = " Info"
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtManufacturer, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.txtAdapterType, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtMACAddress, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtNetConnectionID, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtNetConnectionStatus, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.txtNetEnabled, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.btnIPInfo, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtManufacturer As SystemInfo.TextBoxEx
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtName As SystemInfo.TextBoxEx
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAdapterType As SystemInfo.TextBoxEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMACAddress As SystemInfo.TextBoxEx
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNetConnectionID As SystemInfo.TextBoxEx
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNetConnectionStatus As SystemInfo.TextBoxEx
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNetEnabled As SystemInfo.TextBoxEx
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnIPInfo As System.Windows.Forms.Button
End Class
End Namespace
