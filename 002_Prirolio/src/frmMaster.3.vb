Partial Public Class frmMaster
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Restores the main window on startup. This runs after ApplicationStartup, so the window state
    ''' is applied after startup work has finished.
    ''' </summary>
    Private Sub frmMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Assigned before ApplicationStartup so that mainForm already points at this form during
        ' startup.
        mainForm = Me
        ApplicationStartup()

        ' Lets the form see key presses before the focused control does.
        Me.KeyPreview = True

        ' The state is saved as the enum name, so only the text "Maximized" matches here. A
        ' maximized window skips the saved location and size.
        If My.Settings.MainFormState = FormWindowState.Maximized.ToString Then
            Me.WindowState = FormWindowState.Maximized
        Else
            ' The working area leaves out the taskbar. This height is compared with the saved form
            ' height below.
            Dim screenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height


            ' The saved location is reused as it is and is not scaled.
            Me.Location = My.Settings.FormLocation

            ' If the screen size has not changed use last saved Form size settings.
            If screenHeight = My.Settings.FormSize.Height Then

                Me.Size = My.Settings.FormSize

            Else

                ' Size the Form so it will look the same as when the Form was last saved with how much the screen resolution has changed

                Dim newWidth As Integer

                ' A width of zero means no size was saved, so the form takes the full width of the
                ' primary screen.
                If My.Settings.FormSize.Width = Nothing Then
                    newWidth = Screen.PrimaryScreen.Bounds.Width
                Else
                    ' Keeps the saved aspect ratio. For example, a saved 1200x800 form on a
                    ' 1000-high working area becomes 1500 wide.
                    newWidth = CInt(screenHeight / My.Settings.FormSize.Height * My.Settings.FormSize.Width)
                End If

                Me.Size = New Size(newWidth, screenHeight)

            End If

        End If


    End Sub

End Class
