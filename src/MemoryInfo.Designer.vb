Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MemoryInfo
    Inherits SystemInfo.InfoFormModel

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtBankLabel = New SystemInfo.TextBoxEx()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTotalMemory = New SystemInfo.TextBoxEx()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCapacity = New SystemInfo.TextBoxEx()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFormFactor = New SystemInfo.TextBoxEx()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtManufacturer = New SystemInfo.TextBoxEx()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMemoryType = New SystemInfo.TextBoxEx()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPartNumber = New SystemInfo.TextBoxEx()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSerialNumber = New SystemInfo.TextBoxEx()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtBankLabel
        '
        Me.txtBankLabel.Location = New System.Drawing.Point(122, 64)
        Me.txtBankLabel.Name = "txtBankLabel"
        Me.txtBankLabel.ReadOnly = True
        Me.txtBankLabel.Size = New System.Drawing.Size(289, 21)
        Me.txtBankLabel.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 10002
        Me.Label7.Text = "Bank Label"
        '
        'txtTotalMemory
        '
        Me.txtTotalMemory.Location = New System.Drawing.Point(122, 12)
        Me.txtTotalMemory.Name = "txtTotalMemory"
        Me.txtTotalMemory.ReadOnly = True
        Me.txtTotalMemory.Size = New System.Drawing.Size(289, 21)
        Me.txtTotalMemory.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 10004
        Me.Label1.Text = "Total Memory"
        '
        'txtCapacity
        '
        Me.txtCapacity.Location = New System.Drawing.Point(122, 90)
        Me.txtCapacity.Name = "txtCapacity"
        Me.txtCapacity.ReadOnly = True
        Me.txtCapacity.Size = New System.Drawing.Size(289, 21)
        Me.txtCapacity.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 10006
        Me.Label2.Text = "Capacity"
        '
        'txtFormFactor
        '
        Me.txtFormFactor.Location = New System.Drawing.Point(122, 142)
        Me.txtFormFactor.Name = "txtFormFactor"
        Me.txtFormFactor.ReadOnly = True
        Me.txtFormFactor.Size = New System.Drawing.Size(289, 21)
        Me.txtFormFactor.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 10008
        Me.Label3.Text = "Form Factor"
        '
        'txtManufacturer
        '
        Me.txtManufacturer.Location = New System.Drawing.Point(122, 116)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.ReadOnly = True
        Me.txtManufacturer.Size = New System.Drawing.Size(289, 21)
        Me.txtManufacturer.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 10010
        Me.Label4.Text = "Manufacturer"
        '
        'txtMemoryType
        '
        Me.txtMemoryType.Location = New System.Drawing.Point(122, 168)
        Me.txtMemoryType.Name = "txtMemoryType"
        Me.txtMemoryType.ReadOnly = True
        Me.txtMemoryType.Size = New System.Drawing.Size(289, 21)
        Me.txtMemoryType.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 10012
        Me.Label5.Text = "Memory Type"
        '
        'txtPartNumber
        '
        Me.txtPartNumber.Location = New System.Drawing.Point(122, 194)
        Me.txtPartNumber.Name = "txtPartNumber"
        Me.txtPartNumber.ReadOnly = True
        Me.txtPartNumber.Size = New System.Drawing.Size(289, 21)
        Me.txtPartNumber.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 10014
        Me.Label6.Text = "Part Number"
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Location = New System.Drawing.Point(122, 220)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.ReadOnly = True
        Me.txtSerialNumber.Size = New System.Drawing.Size(289, 21)
        Me.txtSerialNumber.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 223)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 13)
        Me.Label8.TabIndex = 10016
        Me.Label8.Text = "Serial Number"
        '
        'MemoryInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(426, 296)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSerialNumber)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPartNumber)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtMemoryType)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtManufacturer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtFormFactor)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCapacity)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTotalMemory)
        Me.Controls.Add(Me.txtBankLabel)
        Me.Controls.Add(Me.Label7)
        Me.Name = "MemoryInfo"
        Me.Text = " Info"
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.txtBankLabel, 0)
        Me.Controls.SetChildIndex(Me.txtTotalMemory, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtCapacity, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtFormFactor, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtManufacturer, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtMemoryType, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtPartNumber, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.txtSerialNumber, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBankLabel As SystemInfo.TextBoxEx
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTotalMemory As SystemInfo.TextBoxEx
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCapacity As SystemInfo.TextBoxEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFormFactor As SystemInfo.TextBoxEx
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtManufacturer As SystemInfo.TextBoxEx
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMemoryType As SystemInfo.TextBoxEx
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPartNumber As SystemInfo.TextBoxEx
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSerialNumber As SystemInfo.TextBoxEx
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
End Namespace
