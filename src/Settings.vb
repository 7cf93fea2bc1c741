Namespace SystemInfo
''' <summary>
''' Settings form. It allows the application's settings to be changed.
''' </summary>
Public Class Settings
    Private Sub Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Show the current values of the changeable settings in the form
        rbAutomaticMode.Checked = My.Settings.AutoCompileInfo
        ' Both buttons mirror the same single setting, so exactly one starts checked.
        rbManualMode.Checked = Not My.Settings.AutoCompileInfo
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Only OK saves; Cancel closes the dialog without saving.
        My.Settings.AutoCompileInfo = rbAutomaticMode.Checked
        My.Settings.Save()
    End Sub
End Class
End Namespace
