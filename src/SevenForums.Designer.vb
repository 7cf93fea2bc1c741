Imports System.ComponentModel

Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SevenForums
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(SevenForums))
        Me.wbSevenforums = New System.Windows.Forms.WebBrowser()
        Me.btnSetInfo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'wbSevenforums
        '
        Me.wbSevenforums.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbSevenforums.Location = New System.Drawing.Point(0, 41)
        Me.wbSevenforums.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbSevenforums.Name = "wbSevenforums"
        Me.wbSevenforums.Size = New System.Drawing.Size(784, 522)
        Me.wbSevenforums.TabIndex = 0
        '
        'btnSetInfo
        '
        Me.btnSetInfo.Location = New System.Drawing.Point(12, 12)
        Me.btnSetInfo.Name = "btnSetInfo"
        Me.btnSetInfo.Size = New System.Drawing.Size(75, 23)
        Me.btnSetInfo.TabIndex = 1
        Me.btnSetInfo.Text = "Set Info"
        Me.btnSetInfo.UseVisualStyleBackColor = True
        '
        'SevenForums
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.btnSetInfo)
        Me.Controls.Add(Me.wbSevenforums)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "SevenForums"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seven Forums' Site"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbSevenforums As System.Windows.Forms.WebBrowser
    Friend WithEvents btnSetInfo As System.Windows.Forms.Button
End Class
End Namespace
