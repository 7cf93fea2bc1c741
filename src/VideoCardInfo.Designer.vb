Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VideoCardInfo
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
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.txtDeviceID = New TextBoxEx
		Me.txtName = New TextBoxEx
		Me.txtVideoProcessor = New TextBoxEx
		Me.txtCurrentResolution = New TextBoxEx
		Me.txtVideoModeDescription = New TextBoxEx
		Me.txtMinRefreshRate = New TextBoxEx
		Me.txtMaxRefreshRate = New TextBoxEx
		Me.txtDriverVersion = New TextBoxEx
		Me.txtDriverDate = New TextBoxEx
		Me.SuspendLayout()
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Location = New System.Drawing.Point(12, 15)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(55, 13)
		Me.Label7.TabIndex = 107
		Me.Label7.Text = "Device ID"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(12, 41)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(35, 13)
		Me.Label1.TabIndex = 109
		Me.Label1.Text = "Name"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(12, 67)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(84, 13)
		Me.Label2.TabIndex = 111
		Me.Label2.Text = "Video Processor"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(12, 93)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(94, 13)
		Me.Label3.TabIndex = 113
		Me.Label3.Text = "Current Resolution"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(12, 119)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(95, 13)
		Me.Label4.TabIndex = 115
		Me.Label4.Text = "Video Mode Desc."
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(12, 145)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(93, 13)
		Me.Label5.TabIndex = 117
		Me.Label5.Text = "Refresh Rate Min."
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(267, 145)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(30, 13)
		Me.Label6.TabIndex = 119
		Me.Label6.Text = "Max."
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Location = New System.Drawing.Point(12, 171)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(73, 13)
		Me.Label8.TabIndex = 121
		Me.Label8.Text = "Driver Version"
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Location = New System.Drawing.Point(12, 197)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(61, 13)
		Me.Label9.TabIndex = 123
		Me.Label9.Text = "Driver Date"
		'
		'txtDeviceID
		'
		Me.txtDeviceID.Location = New System.Drawing.Point(122, 12)
		Me.txtDeviceID.Name = "txtDeviceID"
		Me.txtDeviceID.ReadOnly = True
		Me.txtDeviceID.Size = New System.Drawing.Size(289, 21)
		Me.txtDeviceID.TabIndex = 0
		'
		'txtName
		'
		Me.txtName.Location = New System.Drawing.Point(122, 38)
		Me.txtName.Name = "txtName"
		Me.txtName.ReadOnly = True
		Me.txtName.Size = New System.Drawing.Size(289, 21)
		Me.txtName.TabIndex = 1
		'
		'txtVideoProcessor
		'
		Me.txtVideoProcessor.Location = New System.Drawing.Point(122, 64)
		Me.txtVideoProcessor.Name = "txtVideoProcessor"
		Me.txtVideoProcessor.ReadOnly = True
		Me.txtVideoProcessor.Size = New System.Drawing.Size(289, 21)
		Me.txtVideoProcessor.TabIndex = 2
		'
		'txtCurrentResolution
		'
		Me.txtCurrentResolution.Location = New System.Drawing.Point(122, 90)
		Me.txtCurrentResolution.Name = "txtCurrentResolution"
		Me.txtCurrentResolution.ReadOnly = True
		Me.txtCurrentResolution.Size = New System.Drawing.Size(289, 21)
		Me.txtCurrentResolution.TabIndex = 3
		'
		'txtVideoModeDescription
		'
		Me.txtVideoModeDescription.Location = New System.Drawing.Point(122, 116)
		Me.txtVideoModeDescription.Name = "txtVideoModeDescription"
		Me.txtVideoModeDescription.ReadOnly = True
		Me.txtVideoModeDescription.Size = New System.Drawing.Size(289, 21)
		Me.txtVideoModeDescription.TabIndex = 4
		'
		'txtMinRefreshRate
		'
		Me.txtMinRefreshRate.Location = New System.Drawing.Point(122, 142)
		Me.txtMinRefreshRate.Name = "txtMinRefreshRate"
		Me.txtMinRefreshRate.ReadOnly = True
		Me.txtMinRefreshRate.Size = New System.Drawing.Size(108, 21)
		Me.txtMinRefreshRate.TabIndex = 5
		'
		'txtMaxRefreshRate
		'
		Me.txtMaxRefreshRate.Location = New System.Drawing.Point(303, 142)
		Me.txtMaxRefreshRate.Name = "txtMaxRefreshRate"
		Me.txtMaxRefreshRate.ReadOnly = True
		Me.txtMaxRefreshRate.Size = New System.Drawing.Size(108, 21)
		Me.txtMaxRefreshRate.TabIndex = 6
		'
		'txtDriverVersion
		'
		Me.txtDriverVersion.AccessibleDescription = "txtDriverVersion"
		Me.txtDriverVersion.Location = New System.Drawing.Point(122, 168)
		Me.txtDriverVersion.Name = "txtDriverVersion"
		Me.txtDriverVersion.ReadOnly = True
		Me.txtDriverVersion.Size = New System.Drawing.Size(289, 21)
		Me.txtDriverVersion.TabIndex = 7
		'
		'txtDriverDate
		'
		Me.txtDriverDate.AccessibleDescription = "txtDriverVersion"
		Me.txtDriverDate.Location = New System.Drawing.Point(122, 194)
		Me.txtDriverDate.Name = "txtDriverDate"
		Me.txtDriverDate.ReadOnly = True
		Me.txtDriverDate.Size = New System.Drawing.Size(289, 21)
		Me.txtDriverDate.TabIndex = 8
		'
		'VideoCardInfo
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.ClientSize = New System.Drawing.Size(426, 270)
		Me.Controls.Add(Me.txtDriverDate)
		Me.Controls.Add(Me.txtDriverVersion)
		Me.Controls.Add(Me.txtMaxRefreshRate)
		Me.Controls.Add(Me.txtMinRefreshRate)
		Me.Controls.Add(Me.txtVideoModeDescription)
		Me.Controls.Add(Me.txtCurrentResolution)
		Me.Controls.Add(Me.txtVideoProcessor)
		Me.Controls.Add(Me.txtName)
		Me.Controls.Add(Me.txtDeviceID)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label7)
		Me.Name = "VideoCardInfo"
		Me.Text = " Info"
		Me.Controls.SetChildIndex(Me.Label7, 0)
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.Label2, 0)
		Me.Controls.SetChildIndex(Me.Label3, 0)
		Me.Controls.SetChildIndex(Me.Label4, 0)
		Me.Controls.SetChildIndex(Me.Label5, 0)
		Me.Controls.SetChildIndex(Me.Label6, 0)
		Me.Controls.SetChildIndex(Me.Label8, 0)
		Me.Controls.SetChildIndex(Me.Label9, 0)
		Me.Controls.SetChildIndex(Me.txtDeviceID, 0)
		Me.Controls.SetChildIndex(Me.txtName, 0)
		Me.Controls.SetChildIndex(Me.txtVideoProcessor, 0)
		Me.Controls.SetChildIndex(Me.txtCurrentResolution, 0)
		Me.Controls.SetChildIndex(Me.txtVideoModeDescription, 0)
		Me.Controls.SetChildIndex(Me.txtMinRefreshRate, 0)
		Me.Controls.SetChildIndex(Me.txtMaxRefreshRate, 0)
		Me.Controls.SetChildIndex(Me.txtDriverVersion, 0)
		Me.Controls.SetChildIndex(Me.txtDriverDate, 0)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents txtDeviceID As TextBoxEx
	Friend WithEvents txtName As TextBoxEx
	Friend WithEvents txtVideoProcessor As TextBoxEx
	Friend WithEvents txtCurrentResolution As TextBoxEx
	Friend WithEvents txtVideoModeDescription As TextBoxEx
	Friend WithEvents txtMinRefreshRate As TextBoxEx
	Friend WithEvents txtMaxRefreshRate As TextBoxEx
	Friend WithEvents txtDriverVersion As TextBoxEx
	Friend WithEvents txtDriverDate As TextBoxEx

End Class
End Namespace
