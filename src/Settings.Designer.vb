Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.gbSettings = New System.Windows.Forms.GroupBox()
        Me.rbAutomaticMode = New System.Windows.Forms.RadioButton()
        Me.rbManualMode = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbSettings
        '
        Me.gbSettings.Controls.Add(Me.rbAutomaticMode)
        Me.gbSettings.Controls.Add(Me.rbManualMode)
        Me.gbSettings.Location = New System.Drawing.Point(12, 12)
        Me.gbSettings.Name = "gbSettings"
        Me.gbSettings.Size = New System.Drawing.Size(266, 91)
        Me.gbSettings.TabIndex = 0
        Me.gbSettings.TabStop = False
        Me.gbSettings.Text = "Edit System Spec"
        '
        'rbAutomaticMode
        '
        Me.rbAutomaticMode.AutoSize = True
        Me.rbAutomaticMode.Location = New System.Drawing.Point(6, 42)
        Me.rbAutomaticMode.Name = "rbAutomaticMode"
        Me.rbAutomaticMode.Size = New System.Drawing.Size(228, 17)
        Me.rbAutomaticMode.TabIndex = 1
        Me.rbAutomaticMode.TabStop = True
        Me.rbAutomaticMode.Text = "Automatic Mode (requires Internet Explorer)"
        Me.rbAutomaticMode.UseVisualStyleBackColor = True
        '
        'rbManualMode
        '
        Me.rbManualMode.AutoSize = True
        Me.rbManualMode.Location = New System.Drawing.Point(6, 19)
        Me.rbManualMode.Name = "rbManualMode"
        Me.rbManualMode.Size = New System.Drawing.Size(90, 17)
        Me.rbManualMode.TabIndex = 0
        Me.rbManualMode.TabStop = True
        Me.rbManualMode.Text = "Manual Mode"
        Me.rbManualMode.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(122, 152)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(203, 152)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Settings
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(290, 187)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gbSettings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.gbSettings.ResumeLayout(False)
        Me.gbSettings.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbSettings As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rbAutomaticMode As System.Windows.Forms.RadioButton
    Friend WithEvents rbManualMode As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
End Namespace
