Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetworkConfigurationInfo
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
        Me.txtDescription = New SystemInfo.TextBoxEx()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtIPEnabled = New SystemInfo.TextBoxEx()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDHCPEnabled = New SystemInfo.TextBoxEx()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtIPAddress = New SystemInfo.TextBoxEx()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtIPSubnet = New SystemInfo.TextBoxEx()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDefaultIPGateway = New SystemInfo.TextBoxEx()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDNSServerSearchOrder = New SystemInfo.TextBoxEx()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(122, 12)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(289, 21)
        Me.txtDescription.TabIndex = 10003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 10004
        Me.Label4.Text = "Description"
        '
        'txtIPEnabled
        '
        Me.txtIPEnabled.Location = New System.Drawing.Point(122, 38)
        Me.txtIPEnabled.Name = "txtIPEnabled"
        Me.txtIPEnabled.ReadOnly = True
        Me.txtIPEnabled.Size = New System.Drawing.Size(289, 21)
        Me.txtIPEnabled.TabIndex = 10005
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 10006
        Me.Label1.Text = "IP Enabled"
        '
        'txtDHCPEnabled
        '
        Me.txtDHCPEnabled.Location = New System.Drawing.Point(122, 64)
        Me.txtDHCPEnabled.Name = "txtDHCPEnabled"
        Me.txtDHCPEnabled.ReadOnly = True
        Me.txtDHCPEnabled.Size = New System.Drawing.Size(289, 21)
        Me.txtDHCPEnabled.TabIndex = 10007
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 10008
        Me.Label2.Text = "DHCP Enabled"
        '
        'txtIPAddress
        '
        Me.txtIPAddress.Location = New System.Drawing.Point(122, 90)
        Me.txtIPAddress.Name = "txtIPAddress"
        Me.txtIPAddress.ReadOnly = True
        Me.txtIPAddress.Size = New System.Drawing.Size(289, 21)
        Me.txtIPAddress.TabIndex = 10009
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 10010
        Me.Label3.Text = "IP Address(es)"
        '
        'txtIPSubnet
        '
        Me.txtIPSubnet.Location = New System.Drawing.Point(122, 116)
        Me.txtIPSubnet.Name = "txtIPSubnet"
        Me.txtIPSubnet.ReadOnly = True
        Me.txtIPSubnet.Size = New System.Drawing.Size(289, 21)
        Me.txtIPSubnet.TabIndex = 10011
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 10012
        Me.Label5.Text = "IP Subnet(s)"
        '
        'txtDefaultIPGateway
        '
        Me.txtDefaultIPGateway.Location = New System.Drawing.Point(122, 142)
        Me.txtDefaultIPGateway.Name = "txtDefaultIPGateway"
        Me.txtDefaultIPGateway.ReadOnly = True
        Me.txtDefaultIPGateway.Size = New System.Drawing.Size(289, 21)
        Me.txtDefaultIPGateway.TabIndex = 10013
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 13)
        Me.Label6.TabIndex = 10014
        Me.Label6.Text = "Default Gateway(s)"
        '
        'txtDNSServerSearchOrder
        '
        Me.txtDNSServerSearchOrder.Location = New System.Drawing.Point(122, 168)
        Me.txtDNSServerSearchOrder.Name = "txtDNSServerSearchOrder"
        Me.txtDNSServerSearchOrder.ReadOnly = True
        Me.txtDNSServerSearchOrder.Size = New System.Drawing.Size(289, 21)
        Me.txtDNSServerSearchOrder.TabIndex = 10015
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 10016
        Me.Label7.Text = "DNS Server(s)"
        '
        'NetworkConfigurationInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(426, 237)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtDNSServerSearchOrder)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtDefaultIPGateway)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtIPSubnet)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtIPAddress)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDHCPEnabled)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtIPEnabled)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label4)
        Me.Name = "NetworkConfigurationInfo"
        Me.Text = " Info"
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtIPEnabled, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtDHCPEnabled, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtIPAddress, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtIPSubnet, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtDefaultIPGateway, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.txtDNSServerSearchOrder, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDescription As SystemInfo.TextBoxEx
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIPEnabled As SystemInfo.TextBoxEx
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDHCPEnabled As SystemInfo.TextBoxEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtIPAddress As SystemInfo.TextBoxEx
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIPSubnet As SystemInfo.TextBoxEx
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDefaultIPGateway As SystemInfo.TextBoxEx
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDNSServerSearchOrder As SystemInfo.TextBoxEx
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
End Namespace
