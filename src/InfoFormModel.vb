Namespace SystemInfo
''' <summary>
''' Base form class that displays data of a certain type of item from WMI.
''' Child classes must specify their own data loading and data showing functions in LoadData() and ShowData().
''' </summary>
Public Class InfoFormModel
    ''' <summary>
    ''' The number of instances of a certain item that were returned by the WMI console.
    ''' </summary>
    Protected _InstanceNumber As Integer

    ''' <summary>
    ''' The index of the current instance
    ''' </summary>
    Protected _InstanceIndex As Integer

    ''' <summary>
    ''' The name of the type of WMI object for which this form shows information.
    ''' </summary>
    Protected _ObjectName As String

    ''' <summary>
    ''' Specifies if the instance navigation buttons are enabled or disabled
    ''' </summary>
    Private _ButtonsVisible As Boolean

    ''' <summary>
    ''' Layout and loading run on Shown rather than Load, so the buttons are placed from the form's
    ''' final size, including any size a subclass sets.
    ''' </summary>
    Private Sub InfoFormModel_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' LoadData
        Try
            ' Layout comes first so the controls are in place even if loading throws below.
            Me.LocateObjects()

            ' Load data
            LoadData()

            ' The index variable is set to 0, in order to try and show information for the first (possible) instance
            _InstanceIndex = 0

            ' Data is now shown from the first data group (if at least one instance of the item was found)
            ShowData()
        Catch ex As Exception
            ' No data could be loaded
            ' Disable the next and previous items buttons
            btnPrev.Visible = False
            ' Any exception from LoadData or ShowData ends here, leaving the form with no
            ' navigation at all.
            lblPosition.Visible = False
            btnNext.Visible = False
        End Try
    End Sub


    ''' <summary>
    ''' Close on ESC
    ''' </summary>
    Private Sub InfoFormModel_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If Asc(e.KeyChar) = Keys.Escape Then
            ' Only ESC is marked handled; with KeyPreview on, other keys still reach the child
            ' controls, so their text can be copied.
            e.Handled = True
            ' ESC is pressed, close the form
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Moves the focus to the previous instance and shows its data in the form.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' The index must change before ShowData, which reads the instance at _InstanceIndex.
        MoveToPrevious()
        ShowData()
    End Sub

    ''' <summary>
    ''' Moves the focus to the next instance and shows its data in the form.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' There is no bounds check here; the Enabled state of the buttons keeps the index in
        ' range.
        MoveToNext()
        ShowData()
    End Sub

    ''' <summary>
    ''' Loads the data of this class. Child classes must override this function as necessary.
    ''' </summary>
    Protected Overridable Sub LoadData()
    End Sub

    ''' <summary>
    ''' Shows the data of this class. Child classes must override this function as necessary.
    ''' </summary>
    Protected Overridable Sub ShowData()
        ' Enables or disables the next and previous items buttons
        EnableDisableButtons()

        ' Sets the form's text and the label's text
        SetTexts()
    End Sub

    ''' <summary>
    ''' Enables or disables the next and previous items buttons
    ''' </summary>
    Private Sub EnableDisableButtons()
        ' Set the visibility / enabled state of the instance navigation buttons according to the number of instances of the item which were found
        _ButtonsVisible = _InstanceNumber > 1
        ' With zero or one instance, the buttons and the position label are all hidden.
        btnPrev.Visible = _ButtonsVisible
        btnNext.Visible = _ButtonsVisible
        lblPosition.Visible = _ButtonsVisible
        If _ButtonsVisible Then
            ' With 3 instances the valid indexes are 0 to 2, so Prev is off at 0 and Next is off
            ' at 2.
            btnPrev.Enabled = _InstanceIndex > 0
            btnNext.Enabled = _InstanceIndex < (_InstanceNumber - 1)
        End If
    End Sub

    ''' <summary>
    ''' Focuses to the previous instance.
    ''' </summary>
    Private Sub MoveToPrevious()
        ' A new (previous) instance will be displayed
        ' To do this, get the previous index
        _InstanceIndex -= 1
    End Sub

    ''' <summary>
    ''' Focuses to the next instance.
    ''' </summary>
    Private Sub MoveToNext()
        ' A new (next) instance will be displayed
        ' To do this, get the next index
        _InstanceIndex += 1
    End Sub

    ''' <summary>
    ''' Locates the objects that are present on this form.
    ''' </summary>
    Private Sub LocateObjects()
        ' Height is the outer height, so 35 leaves room for the border and title bar; a height of
        ' 300 and a button height of 23 give Y = 242.
        Me.btnPrev.Location = New Point(10, Me.Height - Me.btnPrev.Height - 35)
        ' The Next button keeps a 15 pixel right margin, measured on the outer width.
        Me.btnNext.Location = New Point(Me.Width - Me.btnNext.Width - 15, Me.Height - Me.btnNext.Height - 35)

        ' The label's location will be determined automatically (centered)
        Dim lblX As Integer
        Dim lblY As Integer

        ' Integer division; a width of 300 and a label width of 108 give X = 96.
        lblX = (Me.Width - Me.lblPosition.Width) \ 2
        lblY = btnNext.Location.Y

        ' The x coordinate of the label's location centers it horizontally
        ' On the y axis, it will be positioned in the same horizontal line with the next items buttons
        Me.lblPosition.Location = New Point(lblX, lblY)
    End Sub

    ''' <summary>
    ''' Sets the form's text and the label's text
    ''' </summary>
    Private Sub SetTexts()
        Me.Text = String.Format("{0} Infos", _ObjectName)
        ' The index is 0-based and shown 1-based, so index 0 of 3 reads "1 of 3".
        lblPosition.Text = String.Format("{0} {1} of {2}", _ObjectName, _InstanceIndex + 1, _InstanceNumber)
    End Sub

End Class
End Namespace
