Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Loading
	Inherits System.Windows.Forms.Form

	'Form esegue un'istruzione Dispose su se stesso.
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
	Friend WithEvents lblLoadingInfos As System.Windows.Forms.Label
	Friend WithEvents pbLoading As System.Windows.Forms.ProgressBar

	'Richiesto da Progettazione Windows Form
	Private components As System.ComponentModel.IContainer

	Friend WithEvents pbSFLogo As System.Windows.Forms.PictureBox

	'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
	'Può essere modificata in Progettazione Windows Form.  
	'Non modificarla nell'editor del codice.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.lblLoadingInfos = New System.Windows.Forms.Label
        Me.pbLoading = New System.Windows.Forms.ProgressBar
        Me.pbSFLogo = New System.Windows.Forms.PictureBox
        CType(Me.pbSFLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLoadingInfos
        '
        Me.lblLoadingInfos.BackColor = System.Drawing.Color.Transparent
        Me.lblLoadingInfos.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadingInfos.Location = New System.Drawing.Point(12, 142)
        Me.lblLoadingInfos.Name = "lblLoadingInfos"
        Me.lblLoadingInfos.Size = New System.Drawing.Size(400, 51)
        Me.lblLoadingInfos.TabIndex = 0
        Me.lblLoadingInfos.Text = "Loading Info..."
        Me.lblLoadingInfos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbLoading
        '
        Me.pbLoading.Location = New System.Drawing.Point(12, 196)
        Me.pbLoading.Name = "pbLoading"
        Me.pbLoading.Size = New System.Drawing.Size(400, 23)
        Me.pbLoading.TabIndex = 1
        '
        'pbSFLogo
        '
        Me.pbSFLogo.Location = New System.Drawing.Point(12, 12)
        Me.pbSFLogo.Name = "pbSFLogo"
        Me.pbSFLogo.Size = New System.Drawing.Size(400, 127)
        Me.pbSFLogo.TabIndex = 2
        Me.pbSFLogo.TabStop = False
        '
        'Loading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 234)
        Me.Controls.Add(Me.pbSFLogo)
        Me.Controls.Add(Me.pbLoading)
        Me.Controls.Add(Me.lblLoadingInfos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Loading"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loading"
        CType(Me.pbSFLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

	End Sub
End Class
End Namespace
