Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcessorInfo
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtName = New SystemInfo.TextBoxEx()
        Me.txtManufacturer = New SystemInfo.TextBoxEx()
        Me.txtTechnology = New SystemInfo.TextBoxEx()
        Me.txtProcessorID = New SystemInfo.TextBoxEx()
        Me.txtL2CacheSize = New SystemInfo.TextBoxEx()
        Me.txtL3CacheSize = New SystemInfo.TextBoxEx()
        Me.txtMaxClockSpeed = New SystemInfo.TextBoxEx()
        Me.txtNumberOfCores = New SystemInfo.TextBoxEx()
        Me.txtNumberOfLogicalProcessors = New SystemInfo.TextBoxEx()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Technology"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "L2 Cache size"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(220, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "L3 Cache size"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Manufacturer"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Max Clock Speed"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Cores"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(220, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Logical processors"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(220, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "ProcessorID"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(114, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(300, 21)
        Me.txtName.TabIndex = 0
        '
        'txtManufacturer
        '
        Me.txtManufacturer.Location = New System.Drawing.Point(114, 38)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.ReadOnly = True
        Me.txtManufacturer.Size = New System.Drawing.Size(300, 21)
        Me.txtManufacturer.TabIndex = 1
        '
        'txtTechnology
        '
        Me.txtTechnology.Location = New System.Drawing.Point(114, 64)
        Me.txtTechnology.Name = "txtTechnology"
        Me.txtTechnology.ReadOnly = True
        Me.txtTechnology.Size = New System.Drawing.Size(90, 21)
        Me.txtTechnology.TabIndex = 2
        '
        'txtProcessorID
        '
        Me.txtProcessorID.Location = New System.Drawing.Point(300, 64)
        Me.txtProcessorID.Name = "txtProcessorID"
        Me.txtProcessorID.ReadOnly = True
        Me.txtProcessorID.Size = New System.Drawing.Size(114, 21)
        Me.txtProcessorID.TabIndex = 3
        '
        'txtL2CacheSize
        '
        Me.txtL2CacheSize.Location = New System.Drawing.Point(114, 90)
        Me.txtL2CacheSize.Name = "txtL2CacheSize"
        Me.txtL2CacheSize.ReadOnly = True
        Me.txtL2CacheSize.Size = New System.Drawing.Size(90, 21)
        Me.txtL2CacheSize.TabIndex = 4
        '
        'txtL3CacheSize
        '
        Me.txtL3CacheSize.Location = New System.Drawing.Point(300, 90)
        Me.txtL3CacheSize.Name = "txtL3CacheSize"
        Me.txtL3CacheSize.ReadOnly = True
        Me.txtL3CacheSize.Size = New System.Drawing.Size(114, 21)
        Me.txtL3CacheSize.TabIndex = 5
        '
        'txtMaxClockSpeed
        '
        Me.txtMaxClockSpeed.Location = New System.Drawing.Point(114, 116)
        Me.txtMaxClockSpeed.Name = "txtMaxClockSpeed"
        Me.txtMaxClockSpeed.ReadOnly = True
        Me.txtMaxClockSpeed.Size = New System.Drawing.Size(90, 21)
        Me.txtMaxClockSpeed.TabIndex = 6
        '
        'txtNumberOfCores
        '
        Me.txtNumberOfCores.Location = New System.Drawing.Point(114, 142)
        Me.txtNumberOfCores.Name = "txtNumberOfCores"
        Me.txtNumberOfCores.ReadOnly = True
        Me.txtNumberOfCores.Size = New System.Drawing.Size(90, 21)
        Me.txtNumberOfCores.TabIndex = 7
        '
        'txtNumberOfLogicalProcessors
        '
        Me.txtNumberOfLogicalProcessors.Location = New System.Drawing.Point(321, 142)
        Me.txtNumberOfLogicalProcessors.Name = "txtNumberOfLogicalProcessors"
        Me.txtNumberOfLogicalProcessors.ReadOnly = True
        Me.txtNumberOfLogicalProcessors.Size = New System.Drawing.Size(93, 21)
        Me.txtNumberOfLogicalProcessors.TabIndex = 8
        '
        'ProcessorInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(426, 227)
        Me.Controls.Add(Me.txtNumberOfLogicalProcessors)
        Me.Controls.Add(Me.txtNumberOfCores)
        Me.Controls.Add(Me.txtMaxClockSpeed)
        Me.Controls.Add(Me.txtL3CacheSize)
        Me.Controls.Add(Me.txtL2CacheSize)
        Me.Controls.Add(Me.txtProcessorID)
        Me.Controls.Add(Me.txtTechnology)
        Me.Controls.Add(Me.txtManufacturer)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Name = "ProcessorInfo"
        Me.Text = " Info"
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.txtManufacturer, 0)
        Me.Controls.SetChildIndex(Me.txtTechnology, 0)
        Me.Controls.SetChildIndex(Me.txtProcessorID, 0)
        Me.Controls.SetChildIndex(Me.txtL2CacheSize, 0)
        Me.Controls.SetChildIndex(Me.txtL3CacheSize, 0)
        Me.Controls.SetChildIndex(Me.txtMaxClockSpeed, 0)
        Me.Controls.SetChildIndex(Me.txtNumberOfCores, 0)
        Me.Controls.SetChildIndex(Me.txtNumberOfLogicalProcessors, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtName As SystemInfo.TextBoxEx
    Friend WithEvents txtManufacturer As SystemInfo.TextBoxEx
    Friend WithEvents txtTechnology As SystemInfo.TextBoxEx
    Friend WithEvents txtProcessorID As SystemInfo.TextBoxEx
    Friend WithEvents txtL2CacheSize As SystemInfo.TextBoxEx
    Friend WithEvents txtL3CacheSize As SystemInfo.TextBoxEx
    Friend WithEvents txtMaxClockSpeed As SystemInfo.TextBoxEx
    Friend WithEvents txtNumberOfCores As SystemInfo.TextBoxEx
    Friend WithEvents txtNumberOfLogicalProcessors As SystemInfo.TextBoxEx
End Class
End Namespace
