Imports UAC5_Control
Imports Xunit

Public Class LinkTests
    <Fact>
    Public Sub connect_over_ethernet_shows_the_device_and_enables_the_link()
        Using device As New StandIn
            Ui.run(Sub(form)
                       Ui.connect(form, device.port)
                       Assert.Equal("Connected with UAC5 Version: 2.0-1.5-0.3", form.textbox_status.Text)
                       ' Its MAC reply "0 4 163 85 197 10" shows as two-digit uppercase hex bytes
                       ' joined by dashes.
                       Assert.Equal("Mac: 00-04-A3-55-C5-0A", form.mac_lable.Text)
                       Assert.False(warte_form.wait_show)
                       ' Read is waited for, because the timer enables it after the connect.
                       Assert.True(Ui.wait_for(Function() form.button_read.Enabled))
                       Assert.True(form.button_write.Enabled And form.button_trennen.Enabled And form.console_send_button.Enabled)
                       Assert.False(form.button_verbinden.Enabled Or form.connect_ip.Enabled)

                       ' The link watch asks for the version about every 3 s.
                       Assert.True(Ui.wait_for(Function() device.count("read version") >= 4))
                       Ui.press(form.button_trennen)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub connect_with_no_device_gives_connect_error_and_keeps_the_buttons()
        Ui.run(Sub(form)
                   ' free_port returns a port nothing listens on, so the connect is refused.
                   Ui.connect(form, StandIn.free_port())
                   Assert.True(warte_form.error_show)
                   Assert.Equal("Connect Error", warte_form.wait_message)
                   warte_form.OK_button_Click(Nothing, Nothing)
                   Assert.True(Ui.wait_for(Function() form.button_verbinden.Enabled))
                   Assert.False(form.button_read.Enabled Or form.button_trennen.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub disconnect_sends_exit_and_returns_to_not_connected()
        Using device As New StandIn
            Ui.run(Sub(form)
                       Ui.connect(form, device.port)
                       Ui.press(form.button_trennen)
                       Assert.True(device.received("exit"))
                       Assert.True(Ui.wait_for(Function() form.button_verbinden.Enabled))
                       Assert.False(form.button_read.Enabled Or form.button_write.Enabled Or form.button_trennen.Enabled Or form.console_send_button.Enabled)
                       Assert.True(form.connect_ip.Enabled)

                       ' After a disconnect, choosing a serial port must lock the IP field again,
                       ' showing the form handles port choice as before.
                       Ui.choose_serial(form, "/dev/ttyS0")
                       Assert.True(Ui.wait_for(Function() Not form.connect_ip.Enabled))
                   End Sub)
        End Using

        ' A device that is gone answers no exit: the link still ends as not connected.
        Dim gone As New StandIn
        Ui.run(Sub(form)
                   Ui.connect(form, gone.port)
                   gone.Dispose()
                   Ui.press(form.button_trennen)
                   ' Half a second for the unanswered exit to settle before checking that the form
                   ' still reacts to a port change.
                   Dim settled As Date = Now.AddSeconds(0.5)
                   Ui.wait_for(Function() Now > settled)
                   Ui.choose_serial(form, "/dev/ttyS0")
                   Assert.True(Ui.wait_for(Function() Not form.connect_ip.Enabled))
               End Sub)
    End Sub

    <Fact>
    Public Sub a_command_without_answer_gives_timeout_error_and_drops_the_link()
        Using device As New StandIn
            Ui.run(Sub(form)
                       Ui.connect(form, device.port)
                       form.console_tx_data.Text = "no such command"
                       Ui.press(form.console_send_button)
                       Assert.True(Ui.wait_for(Function() connection.last_error = "Timeout Error"))
                       Assert.True(Ui.wait_for(Function() form.button_verbinden.Enabled))
                       Assert.False(form.button_read.Enabled)
                       ' Dropping the link still sends exit.
                       Assert.True(device.received("exit"))
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub a_serial_port_disables_ip_and_one_that_cannot_open_gives_connect_error()
        Ui.run(Sub(form)
                   form.comport_listbox.SelectedItem = "Ethernet"
                   Assert.True(Ui.wait_for(Function() form.connect_ip.Enabled))
                   ' A device path that does not exist, typed in with no list entry selected.
                   Ui.choose_serial(form, "/dev/uac5-missing")
                   Assert.True(Ui.wait_for(Function() Not form.connect_ip.Enabled))
                   ' Opening it fails and gives the same notice as a refused Ethernet connect.
                   Ui.press(form.button_verbinden)
                   Assert.Equal("Connect Error", warte_form.wait_message)
                   warte_form.OK_button_Click(Nothing, Nothing)
               End Sub)
    End Sub

    <Fact>
    Public Sub reload_ports_lists_each_port_once_and_ethernet_last()
        Ui.run(Sub(form)
                   ' Pressed twice, so a reload that appended instead of replacing would show each
                   ' port twice.
                   Ui.press(form.button_reload)
                   Ui.press(form.button_reload)
                   Dim ports = form.comport_listbox.Items.Cast(Of String).ToList()
                   ' Expected order: the system's serial port names as listed, then Ethernet.
                   Assert.Equal(My.Computer.Ports.SerialPortNames.Concat({"Ethernet"}), ports)
               End Sub)
    End Sub
End Class
