Namespace SystemInfo
''' <summary>
''' The read-only text box of the main window's summary and of every Info form.
''' </summary>
Public Class TextBoxEx
    Inherits TextBox
End Class
End Namespace
