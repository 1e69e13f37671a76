Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms
Imports UAC5_Control

' The tests share the one default form, so they run one after another.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test step on one thread, as the program runs on one: the default form that
''' connection.vb works on (My.Forms.main) and the link timer belong to the thread that made them.
''' </summary>
Module Ui
    Private ReadOnly steps As New BlockingCollection(Of Action)
    Private ReadOnly ui_thread As Thread = start_thread()

    Private Function start_thread() As Thread
        Dim worker As New Thread(Sub()
                                     For Each one_step As Action In steps.GetConsumingEnumerable()
                                         one_step()
                                     Next
                                 End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        Return worker
    End Function

    ''' <summary>
    ''' Runs a step against the default form, shown as the program shows it.
    ''' </summary>
    Public Sub run(ByVal test As Action(Of main))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim
        steps.Add(Sub()
                      Try
                          Dim form As main = Global.UAC5_Control.My.MyProject.Forms.main
                          If Not form.Visible Then form.Show()
                          test(form)
                      Catch ex As Exception
                          failure = ExceptionDispatchInfo.Capture(ex)
                      End Try
                      done.Set()
                  End Sub)
        done.Wait()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Pumps messages, so that the 100 ms timer runs, until the condition holds (True) or 10 s
    ''' pass (False).
    ''' </summary>
    Public Function wait_for(ByVal condition As Func(Of Boolean)) As Boolean
        Dim give_up As Date = Now.AddSeconds(10)
        While Not condition()
            If Now > give_up Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function

    ''' <summary>
    ''' Presses a button as a user does, once the timer has enabled it and its parents.
    ''' </summary>
    Public Sub press(ByVal button As Button)
        Xunit.Assert.True(wait_for(Function() button.Enabled), button.Name & " stays disabled")
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Picks "Ethernet", points the form at the stand-in on this machine and presses Connect.
    ''' </summary>
    Public Sub connect(ByVal form As main, ByVal port As Integer)
        form.comport_listbox.SelectedItem = "Ethernet"
        Xunit.Assert.True(wait_for(Function() form.connect_ip.Enabled), "IP field stays disabled")
        form.connect_ip.Text = "127.0.0.1"
        form.connect_ip_port.Value = port
        press(form.button_verbinden)
    End Sub

    ''' <summary>
    ''' Chooses a serial port by name, listed here or not: the typed name stands with no entry
    ''' selected.
    ''' </summary>
    Public Sub choose_serial(ByVal form As main, ByVal port As String)
        form.comport_listbox.SelectedIndex = -1
        form.comport_listbox.Text = port
    End Sub

    ''' <summary>
    ''' Every control on the form, nested ones included.
    ''' </summary>
    Public Function all_controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(all_controls(c)))
    End Function
End Module
