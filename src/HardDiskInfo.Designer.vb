Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HardDiskInfo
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtModel = New SystemInfo.TextBoxEx()
        Me.txtMediaType = New SystemInfo.TextBoxEx()
        Me.txtPartitions = New SystemInfo.TextBoxEx()
        Me.txtSerialNumber = New SystemInfo.TextBoxEx()
        Me.txtSize = New SystemInfo.TextBoxEx()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Model"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Media Type"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Partitions"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Serial Number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Size"
        '
        'txtModel
        '
        Me.txtModel.Location = New System.Drawing.Point(118, 12)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.ReadOnly = True
        Me.txtModel.Size = New System.Drawing.Size(296, 21)
        Me.txtModel.TabIndex = 0
        '
        'txtMediaType
        '
        Me.txtMediaType.Location = New System.Drawing.Point(118, 38)
        Me.txtMediaType.Name = "txtMediaType"
        Me.txtMediaType.ReadOnly = True
        Me.txtMediaType.Size = New System.Drawing.Size(296, 21)
        Me.txtMediaType.TabIndex = 1
        '
        'txtPartitions
        '
        Me.txtPartitions.Location = New System.Drawing.Point(118, 64)
        Me.txtPartitions.Name = "txtPartitions"
        Me.txtPartitions.ReadOnly = True
        Me.txtPartitions.Size = New System.Drawing.Size(296, 21)
        Me.txtPartitions.TabIndex = 2
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Location = New System.Drawing.Point(118, 90)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.ReadOnly = True
        Me.txtSerialNumber.Size = New System.Drawing.Size(296, 21)
        Me.txtSerialNumber.TabIndex = 3
        '
        'txtSize
        '
        Me.txtSize.Location = New System.Drawing.Point(118, 116)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.ReadOnly = True
        Me.txtSize.Size = New System.Drawing.Size(296, 21)
        Me.txtSize.TabIndex = 4
        '
        'HardDiskInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(426, 227)
        Me.Controls.Add(Me.txtSize)
        Me.Controls.Add(Me.txtSerialNumber)
        Me.Controls.Add(Me.txtPartitions)
        Me.Controls.Add(Me.txtMediaType)
        Me.Controls.Add(Me.txtModel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "HardDiskInfo"
        Me.Text = " Info"
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtModel, 0)
        Me.Controls.SetChildIndex(Me.txtMediaType, 0)
        Me.Controls.SetChildIndex(Me.txtPartitions, 0)
        Me.Controls.SetChildIndex(Me.txtSerialNumber, 0)
        Me.Controls.SetChildIndex(Me.txtSize, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtModel As TextBoxEx
    Friend WithEvents txtMediaType As TextBoxEx
    Friend WithEvents txtPartitions As TextBoxEx
    Friend WithEvents txtSerialNumber As TextBoxEx
    Friend WithEvents txtSize As TextBoxEx
End Class
End Namespace
