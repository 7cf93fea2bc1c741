' Loading form that, when it loads, takes its window icon and logo picture from the project
' resources.
Namespace SystemInfo
Public Class Loading

	Public Sub New()

		' Chiamata richiesta da Progettazione Windows Form.
		InitializeComponent()

	End Sub

	Private Sub Loading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.SystemInfo
        ' StretchImage scales the logo to fill the picture box, ignoring its aspect ratio.
        pbSFLogo.SizeMode = PictureBoxSizeMode.StretchImage
        Me.pbSFLogo.Image = My.Resources.SFCompleteLogo
    End Sub
End Class
End Namespace
