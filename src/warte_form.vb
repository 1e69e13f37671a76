' Shows a wait dialog or an error dialog from one background thread that polls shared flags.
' show_wait sets the flags and message, disables the main layout and starts that thread. The
' thread loops forever, restyling and showing the form while wait_show is set and hiding it
' otherwise. hide_wait either turns the dialog into an error with an OK button or clears the
' flags; the OK button also clears them.
Imports System.Threading

Public Class warte_form

    Public Shared error_show As Boolean = False
    Public Shared wait_show As Boolean = False
    Public Shared wait_message As String = ""

    Private Shared wait_worker As ThreadStart = AddressOf wait_window
    ''' <summary>
    ''' Created once for the class; a Thread can be started only once and this loop never returns,
    ''' so show_wait starts it only while it is not alive.
    ''' </summary>
    Private Shared wait_worker_thread As Thread = New Thread(wait_worker)


    Public Shared Sub wait_window()
        While True
            If wait_show Then

                If error_show Then
                    My.Forms.warte_form.message_label.ForeColor = Color.Red
                    My.Forms.warte_form.beruhigungs_bar.Style = ProgressBarStyle.Continuous
                    My.Forms.warte_form.beruhigungs_bar.Value = 0
                    My.Forms.warte_form.OK_button.Visible = True
                    My.Forms.warte_form.please_wait_lable.Visible = False
                Else
                    My.Forms.warte_form.message_label.ForeColor = Color.Black
                    My.Forms.warte_form.beruhigungs_bar.Style = ProgressBarStyle.Marquee
                    My.Forms.warte_form.beruhigungs_bar.Enabled = True
                    My.Forms.warte_form.OK_button.Visible = False
                    My.Forms.warte_form.please_wait_lable.Visible = True
                End If

                My.Forms.warte_form.message_label.Text = wait_message
                My.Forms.warte_form.Show()
            Else
                My.Forms.warte_form.Hide()
                ' Hidden, it reads no window events: under Mono this thread would take the events
                ' that the main window waits for while it scrolls, and the main window would hang.
                Thread.Sleep(10)
                Continue While
            End If
            ' Pumps window messages on this thread while the dialog is visible.
            Application.DoEvents()
        End While
    End Sub

    Private Sub warte_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Shared Sub show_wait(ByVal message As String)
        wait_show = True
        error_show = False
        wait_message = message

        My.Forms.main.main_layout.Enabled = False

        If wait_worker_thread.IsAlive Then
        Else
            wait_worker_thread.IsBackground = True
            wait_worker_thread.Start()
        End If
    End Sub

    Public Shared Sub hide_wait(Optional ByVal message As String = "")

        ' With no wait shown, the call does nothing and any error message passed in is dropped.
        If wait_show = True Then
            If message <> "" Then
                error_show = True
                wait_message = message
            Else
                wait_show = False
                error_show = False
            End If
        End If

    End Sub

    Public Shared Sub OK_button_Click(sender As Object, e As EventArgs) Handles OK_button.Click
        ' Clearing both flags lets the polling loop hide the dialog on its next pass.
        wait_show = False
        error_show = False
    End Sub
End Class
