Imports System.Windows.Forms
Imports UAC5_Control
Imports Xunit

Public Class ConfigTests
    ''' <summary>
    ''' Sets one block of each kind, or (changed) other values on the same controls.
    ''' </summary>
    Private Shared Sub fill(ByVal form As main, ByVal changed As Boolean)
        Dim n As Integer = If(changed, 1, 0)
        Dim pick = Sub(unit As ComboBox, command As ComboBox, unit_index As Integer, command_index As Integer)
                       ' The unit is set before the command because choosing a unit refills its
                       ' command list, as the last test here shows, so a command index only means
                       ' something in the list its unit brings.
                       unit.SelectedIndex = If(changed, 3, unit_index)
                       command.SelectedIndex = If(changed, 1, command_index)
                   End Sub
        pick(form.startup_3_cmda, form.startup_3_cmdb, 2, 5)

        form.ip_a.Value = 10 - n : form.ip_b.Value = 1 : form.ip_c.Value = 2 : form.ip_d.Value = 210 - n
        form.sub_a.Value = 255 - n : form.sub_b.Value = 255 : form.sub_c.Value = 0 : form.sub_d.Value = 0
        form.gw_a.Value = 10 : form.gw_b.Value = 1 : form.gw_c.Value = 2 - n : form.gw_d.Value = 1

        ' Clock 24.12.2026 18:30:45 with weekday index 3; the round-trip test unchecks rtc_pc_sync
        ' first, otherwise the timer would replace these with the PC clock, as the clock test
        ' shows.
        form.rtc_tag.Value = 24 - n : form.rtc_monat.Value = 12 - n : form.rtc_jahr.Value = 2026 - n
        form.rtc_wochentag.SelectedIndex = 3 - n
        form.rtc_stunden.Value = 18 - n : form.rtc_minuten.Value = 30 - n : form.rtc_sekunden.Value = 45 - n

        ' Trigger 2 fires at 06:15:30 and is active on Tuesday and Sunday in the first pass.
        form.trigger_2_stunden.Value = 6 - n : form.trigger_2_minuten.Value = 15 - n : form.trigger_2_sekunden.Value = 30 - n
        pick(form.trigger_2_cmda, form.trigger_2_cmdb, 4, 9)
        form.trigger_2_aktiv.Checked = Not changed
        form.trigger_2_dienstag.Checked = Not changed
        form.trigger_2_sonntag.Checked = Not changed

        ' All eight items of the three lists are cleared first, so only the ticks set below exist;
        ' the read checks exact index lists.
        For Each box As CheckedListBox In {form.inputmask_5_falling, form.inputmask_5_rising, form.inputmask_5_shift}
            For i As Integer = 0 To 7
                box.SetItemChecked(i, False)
            Next
        Next
        ' First pass: item 0 in the falling list, item 7 in the rising list, items 2 and 5 in the
        ' shift list.
        If Not changed Then
            form.inputmask_5_falling.SetItemChecked(0, True)
            form.inputmask_5_rising.SetItemChecked(7, True)
            form.inputmask_5_shift.SetItemChecked(2, True)
            form.inputmask_5_shift.SetItemChecked(5, True)
        End If
        pick(form.inputmask_5_cmda, form.inputmask_5_cmdb, 7, 3)

        ' Script 8, step 10, at 12:34.
        form.script_8_step_10_minute.Value = 12 - n : form.script_8_step_10_sekunde.Value = 34 - n
        pick(form.script_8_step_10_cmda, form.script_8_step_10_cmdb, 8, 18)

        ' Sequence 6 starts at 07:45, ends at 19:05, repeats every 1:02:15, and is active on
        ' Monday and Saturday in the first pass.
        form.sequence_6_start_stunde.Value = 7 - n : form.sequence_6_start_minute.Value = 45 - n
        form.sequence_6_aktiv.Checked = Not changed
        form.sequence_6_montag.Checked = Not changed
        form.sequence_6_samstag.Checked = Not changed
        form.sequence_6_end_stunde.Value = 19 - n : form.sequence_6_end_minute.Value = 5 - n
        form.sequence_6_intervall_stunde.Value = 1 - n : form.sequence_6_intervall_minute.Value = 2 - n : form.sequence_6_intervall_sekunde.Value = 15 - n
        pick(form.sequence_6_cmda, form.sequence_6_cmdb, 5, 11)
    End Sub

    <Fact>
    Public Sub write_then_read_brings_every_kind_of_block_back()
        Using device As New StandIn
            Ui.run(Sub(form)
                       Ui.connect(form, device.port)
                       ' Unchecked before filling so the clock fields keep the test's values
                       ' rather than following the PC.
                       form.rtc_pc_sync.Checked = False
                       fill(form, False)
                       Ui.press(form.button_write)
                       ' No notice may still show once the write click has returned.
                       Assert.False(warte_form.wait_show)
                       Assert.True(device.received("write sequence 5 start 7 45 0 161"))
                       ' The second pass overwrites the same controls, so the checks below hold
                       ' only if the read put the stored values back.
                       fill(form, True)
                       Ui.press(form.button_read)
                       Assert.False(warte_form.wait_show)

                       Assert.Equal({2, 5}, {form.startup_3_cmda.SelectedIndex, form.startup_3_cmdb.SelectedIndex})
                       Assert.Equal({10D, 1D, 2D, 210D, 255D, 255D, 0D, 0D, 10D, 1D, 2D, 1D},
                                    {form.ip_a.Value, form.ip_b.Value, form.ip_c.Value, form.ip_d.Value, form.sub_a.Value, form.sub_b.Value,
                                     form.sub_c.Value, form.sub_d.Value, form.gw_a.Value, form.gw_b.Value, form.gw_c.Value, form.gw_d.Value})
                       Assert.Equal({24D, 12D, 2026D, 18D, 30D, 45D},
                                    {form.rtc_tag.Value, form.rtc_monat.Value, form.rtc_jahr.Value, form.rtc_stunden.Value, form.rtc_minuten.Value, form.rtc_sekunden.Value})
                       ' The weekday is compared by the text it shows.
                       Assert.Equal("Thursday", form.rtc_wochentag.Text)

                       Assert.Equal({6D, 15D, 30D}, {form.trigger_2_stunden.Value, form.trigger_2_minuten.Value, form.trigger_2_sekunden.Value})
                       Assert.Equal({4, 9}, {form.trigger_2_cmda.SelectedIndex, form.trigger_2_cmdb.SelectedIndex})
                       ' Order is active, then Monday through Sunday; the first pass ticked
                       ' active, Tuesday and Sunday.
                       Assert.Equal({True, False, True, False, False, False, False, True},
                                    {form.trigger_2_aktiv.Checked, form.trigger_2_montag.Checked, form.trigger_2_dienstag.Checked, form.trigger_2_mittwoch.Checked,
                                     form.trigger_2_donnerstag.Checked, form.trigger_2_freitag.Checked, form.trigger_2_samstag.Checked, form.trigger_2_sonntag.Checked})

                       ' The second pass cleared every tick, so these indices can only come from
                       ' the masks the device stored.
                       Assert.Equal({0}, form.inputmask_5_falling.CheckedIndices.Cast(Of Integer))
                       Assert.Equal({7}, form.inputmask_5_rising.CheckedIndices.Cast(Of Integer))
                       Assert.Equal({2, 5}, form.inputmask_5_shift.CheckedIndices.Cast(Of Integer))
                       Assert.Equal({7, 3}, {form.inputmask_5_cmda.SelectedIndex, form.inputmask_5_cmdb.SelectedIndex})

                       Assert.Equal({12D, 34D}, {form.script_8_step_10_minute.Value, form.script_8_step_10_sekunde.Value})
                       Assert.Equal({8, 18}, {form.script_8_step_10_cmda.SelectedIndex, form.script_8_step_10_cmdb.SelectedIndex})

                       Assert.Equal({7D, 45D, 19D, 5D, 1D, 2D, 15D},
                                    {form.sequence_6_start_stunde.Value, form.sequence_6_start_minute.Value, form.sequence_6_end_stunde.Value, form.sequence_6_end_minute.Value,
                                     form.sequence_6_intervall_stunde.Value, form.sequence_6_intervall_minute.Value, form.sequence_6_intervall_sekunde.Value})
                       ' Active, Monday and Saturday, as the first pass ticked them.
                       Assert.Equal({True, True, False, False, False, False, True, False},
                                    {form.sequence_6_aktiv.Checked, form.sequence_6_montag.Checked, form.sequence_6_dienstag.Checked, form.sequence_6_mittwoch.Checked,
                                     form.sequence_6_donnerstag.Checked, form.sequence_6_freitag.Checked, form.sequence_6_samstag.Checked, form.sequence_6_sonntag.Checked})
                       Assert.Equal({5, 11}, {form.sequence_6_cmda.SelectedIndex, form.sequence_6_cmdb.SelectedIndex})
                       ' Disconnect so the shared form starts the next test not connected.
                       Ui.press(form.button_trennen)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub a_reply_the_form_cannot_hold_gives_invalid_data_and_drops_the_link()
        Using device As New StandIn
            Ui.run(Sub(form)
                       Ui.connect(form, device.port)
                       ' "Scripts" has 19 commands: index 99 has no place in the Command list.
                       form.console_tx_data.Text = "write startup 0 3 99"
                       Ui.press(form.console_send_button)
                       ' The read then brings back command 99 for that block, which the form
                       ' cannot place.
                       Ui.press(form.button_read)
                       Assert.True(Ui.wait_for(Function() warte_form.wait_message = "Invalid Data Received!"))
                       Assert.True(warte_form.error_show)
                       ' After rejecting the data the form ends the link with exit.
                       Assert.True(device.received("exit"))
                       ' Calls the notice's OK handler directly to close it, as a user's click
                       ' would.
                       warte_form.OK_button_Click(Nothing, Nothing)
                       ' Connect enabled and Read disabled show the form is back to not connected.
                       Assert.True(Ui.wait_for(Function() form.button_verbinden.Enabled))
                       Assert.False(form.button_read.Enabled)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub console_send_run_clear_and_about_100_lines()
        Using device As New StandIn
            Ui.run(Sub(form)
                       Ui.connect(form, device.port)
                       form.console_tx_data.Text = "write startup 7 1 3"
                       Ui.press(form.console_send_button)
                       Assert.True(device.received("write startup 7 1 3"))
                       ' Sending empties the input box.
                       Assert.Equal("", form.console_tx_data.Text)

                       form.console_cmda.SelectedItem = "Player"
                       form.console_cmdb.SelectedItem = "Press Key 5"
                       Ui.press(form.console_run_button)
                       ' The chosen unit and command reach the device as numbers after "run
                       ' command".
                       Assert.True(device.received("run command 2 5"))
                       ' Each sent line is echoed in the receive box with a "PC:>" prefix and a
                       ' line break, in sending order.
                       Assert.EndsWith("PC:>write startup 7 1 3" & vbCrLf & "PC:>run command 2 5" & vbCrLf, form.console_rx_data.Text)

                       Ui.press(form.console_clear_button)
                       Assert.Equal("", form.console_rx_data.Text)
                       ' After 110 appended lines the form keeps about 100 and drops the oldest,
                       ' hence a range instead of an exact count.
                       For line As Integer = 1 To 110
                           form.console_rx_data.Text &= "line " & line & vbCrLf
                       Next
                       Assert.InRange(form.console_rx_data.Lines.Length, 99, 101)
                       ' Lines ends with an empty entry after the final line break, so the newest
                       ' line is second to last.
                       Assert.Equal("line 110", form.console_rx_data.Lines(form.console_rx_data.Lines.Length - 2))
                       Ui.press(form.button_trennen)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub clock_follows_the_pc_while_checked_and_unlocks_when_not()
        Ui.run(Sub(form)
                   form.rtc_pc_sync.Checked = True
                   ' While synced, year, hour and weekday cannot be edited.
                   Assert.False(form.rtc_jahr.Enabled Or form.rtc_stunden.Enabled Or form.rtc_wochentag.Enabled)
                   ' A year set by code is replaced with the PC's on a later tick; wait_for pumps
                   ' messages so the timer runs.
                   form.rtc_jahr.Value = 2012
                   Assert.True(Ui.wait_for(Function() form.rtc_jahr.Value = Today.Year))
                   Assert.Equal(Today.Day, form.rtc_tag.Value)

                   form.rtc_pc_sync.Checked = False
                   Assert.True(form.rtc_jahr.Enabled And form.rtc_stunden.Enabled And form.rtc_wochentag.Enabled)
                   form.rtc_jahr.Value = 2012
                   ' Waits 1.5 s, pumping messages, for many 100 ms ticks; the result is ignored
                   ' because this condition passes by time alone.
                   Dim later As Date = Now.AddSeconds(1.5)
                   Ui.wait_for(Function() Now > later)
                   Assert.Equal(2012D, form.rtc_jahr.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub choosing_a_unit_fills_its_command_list_on_every_tab()
        Ui.run(Sub(form)
                   ' Each unit box found anywhere on the form must have exactly one command box
                   ' with the same name ending in _cmdb, which Single enforces.
                   For Each unit In Ui.all_controls(form).OfType(Of ComboBox).Where(Function(box) box.Name.EndsWith("_cmda"))
                       Dim command = CType(form.Controls.Find(unit.Name.Replace("_cmda", "_cmdb"), True).Single(), ComboBox)
                       unit.SelectedItem = "Time Sequences"
                       ' Item 1 after choosing "Time Sequences" must be the first sequence, so the
                       ' command list is rebuilt for each unit.
                       Assert.Equal("Activate Sequence 1", command.Items(1))
                       unit.SelectedItem = "Nothing"
                       ' "Nothing" leaves the command box disabled.
                       Assert.False(command.Enabled)
                   Next
               End Sub)
    End Sub
End Class
