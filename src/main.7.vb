' Main form for choosing a link to the device, connecting, and filling its many command and input
' selection boxes. On load it lists the serial ports plus an "Ethernet" entry and selects the
' first entry. Selecting an entry sets the connection type, and the connect button then uses that
' type. After connecting, the form reads the device's MAC address and version into labels. Closing
' the form or pressing the disconnect button ends the link through the same connection call.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every close, whether the user closes the form or the application exits through it,
    ''' so the device link is released without pressing the disconnect button first.
    ''' </summary>
    Private Sub main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        connection.disconnect_uac5()
    End Sub
    ''' <summary>
    ''' Rebuilds the port list from scratch. Clearing first keeps a reload from duplicating entries,
    ''' and no selection is restored afterwards.
    ''' </summary>
    Private Sub load_comports()
        comport_listbox.Items.Clear()
        ' Serial names come from the system in whatever order it reports them, and they always
        ' precede the Ethernet entry.
        For Each sp As String In My.Computer.Ports.SerialPortNames
            comport_listbox.Items.Add(sp)
        Next
        ' Appended last, so the list is never empty: with no serial ports present it holds only
        ' "Ethernet", at index 0.
        comport_listbox.Items.Add("Ethernet")
    End Sub

    Private Sub comport_listbox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comport_listbox.SelectedIndexChanged
        ' The "Ethernet" entry makes Connect use TCP; any other entry is a serial port.
        If comport_listbox.SelectedItem = "Ethernet" Then
            connection.set_connection_type(connection.connection_type_def.ethernet)
        Else
            connection.set_connection_type(connection.connection_type_def.serial)
        End If
    End Sub

    ''' <summary>
    ''' The selection is not restored after the list is rebuilt, so the user must pick an entry
    ''' again after a reload.
    ''' </summary>
    Private Sub button_reload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_reload.Click
        load_comports()
    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The port list must be filled before index 0 is selected below, and it always has at
        ' least the Ethernet entry.
        load_comports()
        connection.setup_timer()

        ' Assigning the index raises SelectedIndexChanged, so this line also sets the initial
        ' connection type. On a machine with no serial ports, index 0 is "Ethernet" and the type
        ' starts as ethernet. Otherwise it is the first serial port and the type starts as serial.
        comport_listbox.SelectedIndex = 0
        rtc_wochentag.SelectedIndex = 0

        ' The calls fall into groups, one per field of the same kind: 8 startup boxes, 8 trigger
        ' boxes, the console box, 8 sequence boxes, 16 input mask boxes, and 8 scripts of 10 steps
        ' each, which makes 80 script boxes.
        fill_cmda_boxes(startup_1_cmda)
        fill_cmda_boxes(startup_2_cmda)
        fill_cmda_boxes(startup_3_cmda)
        fill_cmda_boxes(startup_4_cmda)
        fill_cmda_boxes(startup_5_cmda)
        fill_cmda_boxes(startup_6_cmda)
        fill_cmda_boxes(startup_7_cmda)
        fill_cmda_boxes(startup_8_cmda)

        fill_cmda_boxes(trigger_1_cmda)
        fill_cmda_boxes(trigger_2_cmda)
        fill_cmda_boxes(trigger_3_cmda)
        fill_cmda_boxes(trigger_4_cmda)
        fill_cmda_boxes(trigger_5_cmda)
        fill_cmda_boxes(trigger_6_cmda)
        fill_cmda_boxes(trigger_7_cmda)
        fill_cmda_boxes(trigger_8_cmda)

        fill_cmda_boxes(console_cmda)

        fill_cmda_boxes(sequence_1_cmda)
        fill_cmda_boxes(sequence_2_cmda)
        fill_cmda_boxes(sequence_3_cmda)
        fill_cmda_boxes(sequence_4_cmda)
        fill_cmda_boxes(sequence_5_cmda)
        fill_cmda_boxes(sequence_6_cmda)
        fill_cmda_boxes(sequence_7_cmda)
        fill_cmda_boxes(sequence_8_cmda)

        fill_cmda_boxes(inputmask_1_cmda)
        fill_cmda_boxes(inputmask_2_cmda)
        fill_cmda_boxes(inputmask_3_cmda)
        fill_cmda_boxes(inputmask_4_cmda)
        fill_cmda_boxes(inputmask_5_cmda)
        fill_cmda_boxes(inputmask_6_cmda)
        fill_cmda_boxes(inputmask_7_cmda)
        fill_cmda_boxes(inputmask_8_cmda)
        fill_cmda_boxes(inputmask_9_cmda)
        fill_cmda_boxes(inputmask_10_cmda)
        fill_cmda_boxes(inputmask_11_cmda)
        fill_cmda_boxes(inputmask_12_cmda)
        fill_cmda_boxes(inputmask_13_cmda)
        fill_cmda_boxes(inputmask_14_cmda)
        fill_cmda_boxes(inputmask_15_cmda)
        fill_cmda_boxes(inputmask_16_cmda)

        fill_cmda_boxes(script_1_step_1_cmda)
        fill_cmda_boxes(script_1_step_2_cmda)
        fill_cmda_boxes(script_1_step_3_cmda)
        fill_cmda_boxes(script_1_step_4_cmda)
        fill_cmda_boxes(script_1_step_5_cmda)
        fill_cmda_boxes(script_1_step_6_cmda)
        fill_cmda_boxes(script_1_step_7_cmda)
        fill_cmda_boxes(script_1_step_8_cmda)
        fill_cmda_boxes(script_1_step_9_cmda)
        fill_cmda_boxes(script_1_step_10_cmda)

        fill_cmda_boxes(script_2_step_1_cmda)
        fill_cmda_boxes(script_2_step_2_cmda)
        fill_cmda_boxes(script_2_step_3_cmda)
        fill_cmda_boxes(script_2_step_4_cmda)
        fill_cmda_boxes(script_2_step_5_cmda)
        fill_cmda_boxes(script_2_step_6_cmda)
        fill_cmda_boxes(script_2_step_7_cmda)
        fill_cmda_boxes(script_2_step_8_cmda)
        fill_cmda_boxes(script_2_step_9_cmda)
        fill_cmda_boxes(script_2_step_10_cmda)

        fill_cmda_boxes(script_3_step_1_cmda)
        fill_cmda_boxes(script_3_step_2_cmda)
        fill_cmda_boxes(script_3_step_3_cmda)
        fill_cmda_boxes(script_3_step_4_cmda)
        fill_cmda_boxes(script_3_step_5_cmda)
        fill_cmda_boxes(script_3_step_6_cmda)
        fill_cmda_boxes(script_3_step_7_cmda)
        fill_cmda_boxes(script_3_step_8_cmda)
        fill_cmda_boxes(script_3_step_9_cmda)
        fill_cmda_boxes(script_3_step_10_cmda)

        fill_cmda_boxes(script_4_step_1_cmda)
        fill_cmda_boxes(script_4_step_2_cmda)
        fill_cmda_boxes(script_4_step_3_cmda)
        fill_cmda_boxes(script_4_step_4_cmda)
        fill_cmda_boxes(script_4_step_5_cmda)
        fill_cmda_boxes(script_4_step_6_cmda)
        fill_cmda_boxes(script_4_step_7_cmda)
        fill_cmda_boxes(script_4_step_8_cmda)
        fill_cmda_boxes(script_4_step_9_cmda)
        fill_cmda_boxes(script_4_step_10_cmda)

        fill_cmda_boxes(script_5_step_1_cmda)
        fill_cmda_boxes(script_5_step_2_cmda)
        fill_cmda_boxes(script_5_step_3_cmda)
        fill_cmda_boxes(script_5_step_4_cmda)
        fill_cmda_boxes(script_5_step_5_cmda)
        fill_cmda_boxes(script_5_step_6_cmda)
        fill_cmda_boxes(script_5_step_7_cmda)
        fill_cmda_boxes(script_5_step_8_cmda)
        fill_cmda_boxes(script_5_step_9_cmda)
        fill_cmda_boxes(script_5_step_10_cmda)

        fill_cmda_boxes(script_6_step_1_cmda)
        fill_cmda_boxes(script_6_step_2_cmda)
        fill_cmda_boxes(script_6_step_3_cmda)
        fill_cmda_boxes(script_6_step_4_cmda)
        fill_cmda_boxes(script_6_step_5_cmda)
        fill_cmda_boxes(script_6_step_6_cmda)
        fill_cmda_boxes(script_6_step_7_cmda)
        fill_cmda_boxes(script_6_step_8_cmda)
        fill_cmda_boxes(script_6_step_9_cmda)
        fill_cmda_boxes(script_6_step_10_cmda)

        fill_cmda_boxes(script_7_step_1_cmda)
        fill_cmda_boxes(script_7_step_2_cmda)
        fill_cmda_boxes(script_7_step_3_cmda)
        fill_cmda_boxes(script_7_step_4_cmda)
        fill_cmda_boxes(script_7_step_5_cmda)
        fill_cmda_boxes(script_7_step_6_cmda)
        fill_cmda_boxes(script_7_step_7_cmda)
        fill_cmda_boxes(script_7_step_8_cmda)
        fill_cmda_boxes(script_7_step_9_cmda)
        fill_cmda_boxes(script_7_step_10_cmda)

        fill_cmda_boxes(script_8_step_1_cmda)
        fill_cmda_boxes(script_8_step_2_cmda)
        fill_cmda_boxes(script_8_step_3_cmda)
        fill_cmda_boxes(script_8_step_4_cmda)
        fill_cmda_boxes(script_8_step_5_cmda)
        fill_cmda_boxes(script_8_step_6_cmda)
        fill_cmda_boxes(script_8_step_7_cmda)
        fill_cmda_boxes(script_8_step_8_cmda)
        fill_cmda_boxes(script_8_step_9_cmda)
        fill_cmda_boxes(script_8_step_10_cmda)

        ' All 48 input boxes, made up of 16 shift, 16 rising and 16 falling boxes, receive the
        ' same entries from inputmask_list.
        fill_input_boxes(inputmask_1_shift)
        fill_input_boxes(inputmask_2_shift)
        fill_input_boxes(inputmask_3_shift)
        fill_input_boxes(inputmask_4_shift)
        fill_input_boxes(inputmask_5_shift)
        fill_input_boxes(inputmask_6_shift)
        fill_input_boxes(inputmask_7_shift)
        fill_input_boxes(inputmask_8_shift)
        fill_input_boxes(inputmask_9_shift)
        fill_input_boxes(inputmask_10_shift)
        fill_input_boxes(inputmask_11_shift)
        fill_input_boxes(inputmask_12_shift)
        fill_input_boxes(inputmask_13_shift)
        fill_input_boxes(inputmask_14_shift)
        fill_input_boxes(inputmask_15_shift)
        fill_input_boxes(inputmask_16_shift)
        fill_input_boxes(inputmask_1_rising)
        fill_input_boxes(inputmask_2_rising)
        fill_input_boxes(inputmask_3_rising)
        fill_input_boxes(inputmask_4_rising)
        fill_input_boxes(inputmask_5_rising)
        fill_input_boxes(inputmask_6_rising)
        fill_input_boxes(inputmask_7_rising)
        fill_input_boxes(inputmask_8_rising)
        fill_input_boxes(inputmask_9_rising)
        fill_input_boxes(inputmask_10_rising)
        fill_input_boxes(inputmask_11_rising)
        fill_input_boxes(inputmask_12_rising)
        fill_input_boxes(inputmask_13_rising)
        fill_input_boxes(inputmask_14_rising)
        fill_input_boxes(inputmask_15_rising)
        fill_input_boxes(inputmask_16_rising)
        fill_input_boxes(inputmask_1_falling)
        fill_input_boxes(inputmask_2_falling)
        fill_input_boxes(inputmask_3_falling)
        fill_input_boxes(inputmask_4_falling)
        fill_input_boxes(inputmask_5_falling)
        fill_input_boxes(inputmask_6_falling)
        fill_input_boxes(inputmask_7_falling)
        fill_input_boxes(inputmask_8_falling)
        fill_input_boxes(inputmask_9_falling)
        fill_input_boxes(inputmask_10_falling)
        fill_input_boxes(inputmask_11_falling)
        fill_input_boxes(inputmask_12_falling)
        fill_input_boxes(inputmask_13_falling)
        fill_input_boxes(inputmask_14_falling)
        fill_input_boxes(inputmask_15_falling)
        fill_input_boxes(inputmask_16_falling)
    End Sub

    ''' <summary>
    ''' Taking Object means the call is late bound, so any control whose Items collection has Clear
    ''' and AddRange works. Clearing first keeps a repeated call from doubling the entries.
    ''' </summary>
    Private Sub fill_input_boxes(ByVal listbox As Object)
        listbox.Items.Clear()
        listbox.Items.AddRange(inputmask_list)
    End Sub

    Private Sub button_verbinden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_verbinden.Click
        ' The wait display is shown before the blocking connect, and each branch below hides it
        ' again. Only the failure branch passes an error text.
        warte_form.show_wait("Connecting")
        If connection.connect_uac5() Then
            ' The reply is indexed as an array of at least six strings, one per address byte.
            Dim tmp() As String = connection.read_uac5("read ethernet mac")
            ' Each element is converted with CByte, which throws if the text is not a whole number
            ' from 0 to 255. Each byte then goes through Hex2, and the six results are joined with
            ' dashes. For example, the reply {"0","1","2","3","4","5"} gives "Mac: " & Hex2(0) &
            ' "-" & Hex2(1) and so on up to Hex2(5).
            mac_lable.Text = "Mac: " & Hex2(CByte(tmp(0))) & "-" & Hex2(CByte(tmp(1))) & "-" & Hex2(CByte(tmp(2))) & "-" & Hex2(CByte(tmp(3))) & "-" & Hex2(CByte(tmp(4))) & "-" & Hex2(CByte(tmp(5)))

            tmp = connection.read_uac5("read version")
            ' The six version fields are used as returned, with no conversion, and are paired with
            ' dots and the pairs joined with dashes. For example, {"1","2","3","4","5","6"}
            ' becomes "1.2-3.4-5.6".
            textbox_status.Text = "Connected with UAC5 Version: " & tmp(0) & "." & tmp(1) & "-" & tmp(2) & "." & tmp(3) & "-" & tmp(4) & "." & tmp(5)

            warte_form.hide_wait("")
        Else
            warte_form.hide_wait("Connect Error")
        End If
    End Sub

    Private Sub button_trennen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_trennen.Click
        ' This is the same call the form makes when it closes, so disconnecting by hand first
        ' means that call runs a second time on exit.
        connection.disconnect_uac5()
    End Sub

End Class
