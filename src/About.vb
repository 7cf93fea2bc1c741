Namespace SystemInfo
''' <summary>
''' About form. It shows the product's name, version, description and copyright.
''' </summary>
Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.SystemInfo
        Me.Text = String.Format("About {0}", My.Application.Info.ProductName)
        lblProductName.Text = My.Application.Info.ProductName
        lblVersion.Text = String.Format("Version {0}", My.Application.Info.Version)
        lblDescription.Text = My.Application.Info.Description
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub
End Class
End Namespace
