' Reads the device settings shown on this form and sends them as plain text commands through
' connection.write_uac5 when button_write is clicked. Control runs straight through one handler.
' warte_form shows a wait notice. Each block then reads its controls, converts some values with
' generate_weekday_mask or the helpers on functions (get_byte_mask, the script step pair and the
' sequence interval pair), joins the parts with single spaces and sends the line. The notice is
' hidden after the last line. The only value carried from one block to the next is the single
' weekdaymask variable; every other value is read from its control at the moment its own line is
' built. The device receives the groups in the order clock, network, startup, time trigger, input
' mask, script, sequence.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the whole form to the device as 149 text commands in a fixed order. There are 2 for
    ''' the clock, 3 for the network, 8 startup slots, 8 time triggers, 16 input masks, 80 script
    ''' steps (8 scripts of 10 steps) and 32 for the 8 sequences (4 commands each). Every call
    ''' passes "ok" as its second argument. Nothing here checks a result from write_uac5, so each
    ''' command goes out whatever happened with the one before it. The handler runs on the UI
    ''' thread, and the writes happen one after another before it returns.
    ''' </summary>
    Private Sub button_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_write.Click
        ' Shown before the first write and hidden only at the end of the handler, so the notice
        ' stays up for the full run of commands.
        warte_form.show_wait("Writing Data")
        ' One variable serves all eight time triggers and all eight sequences. It is reassigned
        ' from generate_weekday_mask immediately before each command that uses it, so no entry
        ' sends the mask of the entry before it. Keep each assignment directly above its own write
        ' when adding or moving a block.
        Dim weekdaymask As Byte

        ' The year goes out as its offset from 2000, so 2024 is sent as 24, and a year before 2000
        ' would be sent as a negative number. The weekday is the list position plus one, so the
        ' first entry of rtc_wochentag is sent as 1 and the seventh as 7. With nothing selected,
        ' SelectedIndex is -1 and 0 is sent. Reordering that list changes the weekday number the
        ' device receives.
        connection.write_uac5("write date " & rtc_tag.Value & " " & rtc_monat.Value & " " & (rtc_jahr.Value - 2000) & " " & (rtc_wochentag.SelectedIndex + 1), "ok")
        ' Date and time are separate commands. Both take their values from the controls on the
        ' form, not from the PC clock, so the device is set to whatever the fields show when the
        ' button is pressed.
        connection.write_uac5("write time " & rtc_stunden.Value & " " & rtc_minuten.Value & " " & rtc_sekunden.Value, "ok")

        ' An address is sent as four numbers separated by spaces, one per octet control, not as a
        ' dotted string. Subnet and gateway on the next two lines use the same four-field layout.
        connection.write_uac5("write ethernet ip " & ip_a.Value & " " & ip_b.Value & " " & ip_c.Value & " " & ip_d.Value, "ok")
        ' The subnet line uses the same four-number layout as the ip line, so sub_a becomes the
        ' first number after "subnet" and sub_d the last. For 255, 255, 255 and 0 the text is
        ' "write ethernet subnet 255 255 255 0".
        connection.write_uac5("write ethernet subnet " & sub_a.Value & " " & sub_b.Value & " " & sub_c.Value & " " & sub_d.Value, "ok")
        ' Gateway is the third and last network command. Each of the three lines carries its own
        ' keyword, so swapping them only changes the order in which they reach the device.
        connection.write_uac5("write ethernet gateway " & gw_a.Value & " " & gw_b.Value & " " & gw_c.Value & " " & gw_d.Value, "ok")

        ' Slot numbers in the command count from 0, while the control names count from 1. So
        ' startup_1 writes slot 0 and startup_8 writes slot 7. The same offset holds in every
        ' block below: inputmask_16 is slot 15 and sequence_8 is sequence 7. The two values per
        ' slot are the list positions of the chosen items in the cmda and cmdb boxes, not their
        ' text. Inserting or reordering items in those lists shifts the numbers sent, and an empty
        ' selection sends -1.
        connection.write_uac5("write startup 0 " & startup_1_cmda.SelectedIndex & " " & startup_1_cmdb.SelectedIndex, "ok")
        ' startup_2 writes slot 1. If its cmda box has its third item chosen and cmdb its first,
        ' the text is "write startup 1 2 0".
        connection.write_uac5("write startup 1 " & startup_2_cmda.SelectedIndex & " " & startup_2_cmdb.SelectedIndex, "ok")
        ' startup_3 writes slot 2. If only cmda has a selection, at position 4, the line reads
        ' "write startup 2 4 -1".
        connection.write_uac5("write startup 2 " & startup_3_cmda.SelectedIndex & " " & startup_3_cmdb.SelectedIndex, "ok")
        ' startup_4 goes to slot 3. The slot number is literal text, not computed, so a copied
        ' line needs its number edited as well as its two control names.
        connection.write_uac5("write startup 3 " & startup_4_cmda.SelectedIndex & " " & startup_4_cmdb.SelectedIndex, "ok")
        ' startup_5 goes to slot 4. With cmda at position 0 and cmdb at position 5, the device
        ' receives "write startup 4 0 5".
        connection.write_uac5("write startup 4 " & startup_5_cmda.SelectedIndex & " " & startup_5_cmdb.SelectedIndex, "ok")
        ' startup_6 goes to slot 5. On every startup line the cmda index comes before the cmdb
        ' index.
        connection.write_uac5("write startup 5 " & startup_6_cmda.SelectedIndex & " " & startup_6_cmdb.SelectedIndex, "ok")
        ' startup_7 goes to slot 6. The indices are joined into the text as read, so the device
        ' gets exactly the numbers the two list boxes report.
        connection.write_uac5("write startup 6 " & startup_7_cmda.SelectedIndex & " " & startup_7_cmdb.SelectedIndex, "ok")
        ' startup_8 goes to slot 7, the last of the eight startup slots. The time trigger block
        ' starts right after it.
        connection.write_uac5("write startup 7 " & startup_8_cmda.SelectedIndex & " " & startup_8_cmdb.SelectedIndex, "ok")

        ' The mask is built from the trigger's aktiv box and its seven day boxes, passed from
        ' montag to sonntag. The arguments are positional, so swapping two of them swaps the days
        ' they stand for in the mask.
        weekdaymask = generate_weekday_mask(trigger_1_aktiv, trigger_1_montag, trigger_1_dienstag, trigger_1_mittwoch, trigger_1_donnerstag, trigger_1_freitag, trigger_1_samstag, trigger_1_sonntag)
        ' Fields on the wire are slot, hour, minute, second, cmda index, cmdb index and weekday
        ' mask, in that order. The other seven trigger lines use the same layout for slots 1 to 7.
        connection.write_uac5("write timetrigger 0 " & trigger_1_stunden.Value & " " & trigger_1_minuten.Value & " " & trigger_1_sekunden.Value & " " & trigger_1_cmda.SelectedIndex & " " & trigger_1_cmdb.SelectedIndex & " " & weekdaymask, "ok")

        ' Trigger 2's mask replaces trigger 1's value in weekdaymask, and only the write on the
        ' next line reads it.
        weekdaymask = generate_weekday_mask(trigger_2_aktiv, trigger_2_montag, trigger_2_dienstag, trigger_2_mittwoch, trigger_2_donnerstag, trigger_2_freitag, trigger_2_samstag, trigger_2_sonntag)
        ' Trigger 2 is slot 1. For 6:30:00 with cmda at position 1 and cmdb at position 0, the
        ' line begins "write timetrigger 1 6 30 0 1 0" and ends with the mask.
        connection.write_uac5("write timetrigger 1 " & trigger_2_stunden.Value & " " & trigger_2_minuten.Value & " " & trigger_2_sekunden.Value & " " & trigger_2_cmda.SelectedIndex & " " & trigger_2_cmdb.SelectedIndex & " " & weekdaymask, "ok")

        ' The eight arguments keep the same order as above, aktiv first and then montag through
        ' sonntag, all taken from trigger 3.
        weekdaymask = generate_weekday_mask(trigger_3_aktiv, trigger_3_montag, trigger_3_dienstag, trigger_3_mittwoch, trigger_3_donnerstag, trigger_3_freitag, trigger_3_samstag, trigger_3_sonntag)
        ' Trigger 3 is slot 2. Hour, minute and second go out as three separate fields, unlike
        ' script steps, whose time is sent as a high and a low value.
        connection.write_uac5("write timetrigger 2 " & trigger_3_stunden.Value & " " & trigger_3_minuten.Value & " " & trigger_3_sekunden.Value & " " & trigger_3_cmda.SelectedIndex & " " & trigger_3_cmdb.SelectedIndex & " " & weekdaymask, "ok")

        ' Trigger 4's mask. Because weekdaymask is declared As Byte, what generate_weekday_mask
        ' returns is held as a value from 0 to 255.
        weekdaymask = generate_weekday_mask(trigger_4_aktiv, trigger_4_montag, trigger_4_dienstag, trigger_4_mittwoch, trigger_4_donnerstag, trigger_4_freitag, trigger_4_samstag, trigger_4_sonntag)
        ' Trigger 4 is slot 3. The Byte mask is joined as decimal text, so a mask of 5 goes out as
        ' "5" and not as a bit pattern.
        connection.write_uac5("write timetrigger 3 " & trigger_4_stunden.Value & " " & trigger_4_minuten.Value & " " & trigger_4_sekunden.Value & " " & trigger_4_cmda.SelectedIndex & " " & trigger_4_cmdb.SelectedIndex & " " & weekdaymask, "ok")

        ' Trigger 5's mask. Passing a box from another trigger here would put that trigger's day
        ' setting into slot 4.
        weekdaymask = generate_weekday_mask(trigger_5_aktiv, trigger_5_montag, trigger_5_dienstag, trigger_5_mittwoch, trigger_5_donnerstag, trigger_5_freitag, trigger_5_samstag, trigger_5_sonntag)
        ' Trigger 5 is slot 4. The seven fields after "timetrigger" keep the positions they have
        ' in slot 0.
        connection.write_uac5("write timetrigger 4 " & trigger_5_stunden.Value & " " & trigger_5_minuten.Value & " " & trigger_5_sekunden.Value & " " & trigger_5_cmda.SelectedIndex & " " & trigger_5_cmdb.SelectedIndex & " " & weekdaymask, "ok")

        ' Trigger 6's mask. trigger_6_aktiv is the first argument, ahead of the seven weekday
        ' boxes, as in the other seven trigger calls.
        weekdaymask = generate_weekday_mask(trigger_6_aktiv, trigger_6_montag, trigger_6_dienstag, trigger_6_mittwoch, trigger_6_donnerstag, trigger_6_freitag, trigger_6_samstag, trigger_6_sonntag)
        ' Trigger 6 is slot 5. If the cmda box is left empty, -1 goes into the fifth field after
        ' "timetrigger".
        connection.write_uac5("write timetrigger 5 " & trigger_6_stunden.Value & " " & trigger_6_minuten.Value & " " & trigger_6_sekunden.Value & " " & trigger_6_cmda.SelectedIndex & " " & trigger_6_cmdb.SelectedIndex & " " & weekdaymask, "ok")

        ' Trigger 7's mask. The block calls generate_weekday_mask once per trigger, eight times in
        ' all.
        weekdaymask = generate_weekday_mask(trigger_7_aktiv, trigger_7_montag, trigger_7_dienstag, trigger_7_mittwoch, trigger_7_donnerstag, trigger_7_freitag, trigger_7_samstag, trigger_7_sonntag)
        ' Trigger 7 is slot 6. For 23:59:59 the time part of the line reads "23 59 59".
        connection.write_uac5("write timetrigger 6 " & trigger_7_stunden.Value & " " & trigger_7_minuten.Value & " " & trigger_7_sekunden.Value & " " & trigger_7_cmda.SelectedIndex & " " & trigger_7_cmdb.SelectedIndex & " " & weekdaymask, "ok")

        ' Trigger 8's mask. This is the last value weekdaymask holds before the sequence block
        ' reuses the variable.
        weekdaymask = generate_weekday_mask(trigger_8_aktiv, trigger_8_montag, trigger_8_dienstag, trigger_8_mittwoch, trigger_8_donnerstag, trigger_8_freitag, trigger_8_samstag, trigger_8_sonntag)
        ' Trigger 8 is slot 7, the last time trigger. The sixteen input mask lines follow.
        connection.write_uac5("write timetrigger 7 " & trigger_8_stunden.Value & " " & trigger_8_minuten.Value & " " & trigger_8_sekunden.Value & " " & trigger_8_cmda.SelectedIndex & " " & trigger_8_cmdb.SelectedIndex & " " & weekdaymask, "ok")


        ' Each input mask line sends three values from get_byte_mask, for the falling, rising and
        ' shift boxes in that order, followed by the two command indices. The three values are
        ' positional, so changing their order here changes which group the device reads in each
        ' position, in all sixteen slots.
        connection.write_uac5("write inputmask 0 " & functions.get_byte_mask(inputmask_1_falling) & " " & functions.get_byte_mask(inputmask_1_rising) & " " & functions.get_byte_mask(inputmask_1_shift) & " " & inputmask_1_cmda.SelectedIndex & " " & inputmask_1_cmdb.SelectedIndex, "ok")
        ' inputmask_2 is slot 1. get_byte_mask is handed the control itself, not a .Value as the
        ' other helpers are.
        connection.write_uac5("write inputmask 1 " & functions.get_byte_mask(inputmask_2_falling) & " " & functions.get_byte_mask(inputmask_2_rising) & " " & functions.get_byte_mask(inputmask_2_shift) & " " & inputmask_2_cmda.SelectedIndex & " " & inputmask_2_cmdb.SelectedIndex, "ok")
        ' inputmask_3 is slot 2. The falling, rising and shift results are fields two, three and
        ' four after "inputmask", and cmda and cmdb are fields five and six.
        connection.write_uac5("write inputmask 2 " & functions.get_byte_mask(inputmask_3_falling) & " " & functions.get_byte_mask(inputmask_3_rising) & " " & functions.get_byte_mask(inputmask_3_shift) & " " & inputmask_3_cmda.SelectedIndex & " " & inputmask_3_cmdb.SelectedIndex, "ok")
        ' inputmask_4 is slot 3. Each line makes three get_byte_mask calls, so the block as a
        ' whole makes 48.
        connection.write_uac5("write inputmask 3 " & functions.get_byte_mask(inputmask_4_falling) & " " & functions.get_byte_mask(inputmask_4_rising) & " " & functions.get_byte_mask(inputmask_4_shift) & " " & inputmask_4_cmda.SelectedIndex & " " & inputmask_4_cmdb.SelectedIndex, "ok")
        ' inputmask_5 is slot 4. With falling, rising and shift results of 1, 0 and 0 and both
        ' boxes at position 2, the text is "write inputmask 4 1 0 0 2 2".
        connection.write_uac5("write inputmask 4 " & functions.get_byte_mask(inputmask_5_falling) & " " & functions.get_byte_mask(inputmask_5_rising) & " " & functions.get_byte_mask(inputmask_5_shift) & " " & inputmask_5_cmda.SelectedIndex & " " & inputmask_5_cmdb.SelectedIndex, "ok")
        ' inputmask_6 is slot 5. An empty cmdb selection appears as -1 in the last field.
        connection.write_uac5("write inputmask 5 " & functions.get_byte_mask(inputmask_6_falling) & " " & functions.get_byte_mask(inputmask_6_rising) & " " & functions.get_byte_mask(inputmask_6_shift) & " " & inputmask_6_cmda.SelectedIndex & " " & inputmask_6_cmdb.SelectedIndex, "ok")
        ' inputmask_7 is slot 6. It uses the falling, rising and shift controls of inputmask_7
        ' together with its own cmda and cmdb pair.
        connection.write_uac5("write inputmask 6 " & functions.get_byte_mask(inputmask_7_falling) & " " & functions.get_byte_mask(inputmask_7_rising) & " " & functions.get_byte_mask(inputmask_7_shift) & " " & inputmask_7_cmda.SelectedIndex & " " & inputmask_7_cmdb.SelectedIndex, "ok")
        ' inputmask_8 is slot 7, the last of the first eight slots.
        connection.write_uac5("write inputmask 7 " & functions.get_byte_mask(inputmask_8_falling) & " " & functions.get_byte_mask(inputmask_8_rising) & " " & functions.get_byte_mask(inputmask_8_shift) & " " & inputmask_8_cmda.SelectedIndex & " " & inputmask_8_cmdb.SelectedIndex, "ok")
        ' inputmask_9 is slot 8. The slot number stays one below the control number all the way to
        ' the end of the block.
        connection.write_uac5("write inputmask 8 " & functions.get_byte_mask(inputmask_9_falling) & " " & functions.get_byte_mask(inputmask_9_rising) & " " & functions.get_byte_mask(inputmask_9_shift) & " " & inputmask_9_cmda.SelectedIndex & " " & inputmask_9_cmdb.SelectedIndex, "ok")
        ' inputmask_10 is slot 9, the last single-digit slot number in the command text.
        connection.write_uac5("write inputmask 9 " & functions.get_byte_mask(inputmask_10_falling) & " " & functions.get_byte_mask(inputmask_10_rising) & " " & functions.get_byte_mask(inputmask_10_shift) & " " & inputmask_10_cmda.SelectedIndex & " " & inputmask_10_cmdb.SelectedIndex, "ok")
        ' inputmask_11 is slot 10, the first two-digit slot. It is still a single space-separated
        ' field.
        connection.write_uac5("write inputmask 10 " & functions.get_byte_mask(inputmask_11_falling) & " " & functions.get_byte_mask(inputmask_11_rising) & " " & functions.get_byte_mask(inputmask_11_shift) & " " & inputmask_11_cmda.SelectedIndex & " " & inputmask_11_cmdb.SelectedIndex, "ok")
        ' inputmask_12 is slot 11. A copied line needs its slot number and all five control names
        ' changed; one left unchanged sends another slot's value.
        connection.write_uac5("write inputmask 11 " & functions.get_byte_mask(inputmask_12_falling) & " " & functions.get_byte_mask(inputmask_12_rising) & " " & functions.get_byte_mask(inputmask_12_shift) & " " & inputmask_12_cmda.SelectedIndex & " " & inputmask_12_cmdb.SelectedIndex, "ok")
        ' inputmask_13 is slot 12. With nothing chosen in either box, both command fields are -1.
        connection.write_uac5("write inputmask 12 " & functions.get_byte_mask(inputmask_13_falling) & " " & functions.get_byte_mask(inputmask_13_rising) & " " & functions.get_byte_mask(inputmask_13_shift) & " " & inputmask_13_cmda.SelectedIndex & " " & inputmask_13_cmdb.SelectedIndex, "ok")
        ' inputmask_14 is slot 13. It is written after slot 12 and before slot 14 because that is
        ' the order of the lines.
        connection.write_uac5("write inputmask 13 " & functions.get_byte_mask(inputmask_14_falling) & " " & functions.get_byte_mask(inputmask_14_rising) & " " & functions.get_byte_mask(inputmask_14_shift) & " " & inputmask_14_cmda.SelectedIndex & " " & inputmask_14_cmdb.SelectedIndex, "ok")
        ' inputmask_15 is slot 14. It follows the same six-field layout after "inputmask" as every
        ' other slot.
        connection.write_uac5("write inputmask 14 " & functions.get_byte_mask(inputmask_15_falling) & " " & functions.get_byte_mask(inputmask_15_rising) & " " & functions.get_byte_mask(inputmask_15_shift) & " " & inputmask_15_cmda.SelectedIndex & " " & inputmask_15_cmdb.SelectedIndex, "ok")
        ' inputmask_16 is slot 15, the last input mask. The 80 script step lines begin after this
        ' one.
        connection.write_uac5("write inputmask 15 " & functions.get_byte_mask(inputmask_16_falling) & " " & functions.get_byte_mask(inputmask_16_rising) & " " & functions.get_byte_mask(inputmask_16_shift) & " " & inputmask_16_cmda.SelectedIndex & " " & inputmask_16_cmdb.SelectedIndex, "ok")

        ' A script step is addressed by two numbers, script then step, both counting from 0. So
        ' script_1_step_1 is "0 0" and script_8_step_10 is "7 9". The step time goes out as two
        ' values, get_seq_highbyte first and get_seq_lowbyte second. Both calls must receive the
        ' same minute and sekunde controls, or the two halves come from different times. All 80
        ' step lines below follow this layout.
        connection.write_uac5("write script 0 0 " & functions.get_seq_highbyte(script_1_step_1_minute.Value, script_1_step_1_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_1_minute.Value, script_1_step_1_sekunde.Value) & " " & script_1_step_1_cmda.SelectedIndex & " " & script_1_step_1_cmdb.SelectedIndex, "ok")
        ' script_1_step_2 is "0 1". The high and low calls each receive both values, so the minute
        ' and sekunde values are read twice on every step line.
        connection.write_uac5("write script 0 1 " & functions.get_seq_highbyte(script_1_step_2_minute.Value, script_1_step_2_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_2_minute.Value, script_1_step_2_sekunde.Value) & " " & script_1_step_2_cmda.SelectedIndex & " " & script_1_step_2_cmdb.SelectedIndex, "ok")
        ' script_1_step_3 is "0 2". The fields after "script" are script, step, high value, low
        ' value, cmda index and cmdb index.
        connection.write_uac5("write script 0 2 " & functions.get_seq_highbyte(script_1_step_3_minute.Value, script_1_step_3_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_3_minute.Value, script_1_step_3_sekunde.Value) & " " & script_1_step_3_cmda.SelectedIndex & " " & script_1_step_3_cmdb.SelectedIndex, "ok")
        ' script_1_step_4 is "0 3". An empty cmdb here sends -1 as the sixth field.
        connection.write_uac5("write script 0 3 " & functions.get_seq_highbyte(script_1_step_4_minute.Value, script_1_step_4_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_4_minute.Value, script_1_step_4_sekunde.Value) & " " & script_1_step_4_cmda.SelectedIndex & " " & script_1_step_4_cmdb.SelectedIndex, "ok")
        ' script_1_step_5 is "0 4". With cmda at position 3 and cmdb at position 1, the line ends
        ' "3 1".
        connection.write_uac5("write script 0 4 " & functions.get_seq_highbyte(script_1_step_5_minute.Value, script_1_step_5_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_5_minute.Value, script_1_step_5_sekunde.Value) & " " & script_1_step_5_cmda.SelectedIndex & " " & script_1_step_5_cmdb.SelectedIndex, "ok")
        ' script_1_step_6 is "0 5". The step number is literal text, so moving this line elsewhere
        ' does not renumber it.
        connection.write_uac5("write script 0 5 " & functions.get_seq_highbyte(script_1_step_6_minute.Value, script_1_step_6_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_6_minute.Value, script_1_step_6_sekunde.Value) & " " & script_1_step_6_cmda.SelectedIndex & " " & script_1_step_6_cmdb.SelectedIndex, "ok")
        ' script_1_step_7 is "0 6". The high value comes before the low value, the same order used
        ' by the sequence interval lines.
        connection.write_uac5("write script 0 6 " & functions.get_seq_highbyte(script_1_step_7_minute.Value, script_1_step_7_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_7_minute.Value, script_1_step_7_sekunde.Value) & " " & script_1_step_7_cmda.SelectedIndex & " " & script_1_step_7_cmdb.SelectedIndex, "ok")
        ' script_1_step_8 is "0 7". The steps of one script go out in ascending order, 0 to 9,
        ' before the next script begins.
        connection.write_uac5("write script 0 7 " & functions.get_seq_highbyte(script_1_step_8_minute.Value, script_1_step_8_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_8_minute.Value, script_1_step_8_sekunde.Value) & " " & script_1_step_8_cmda.SelectedIndex & " " & script_1_step_8_cmdb.SelectedIndex, "ok")
        ' script_1_step_9 is "0 8". Only the controls change from one step to the next; the
        ' helpers and the layout stay the same.
        connection.write_uac5("write script 0 8 " & functions.get_seq_highbyte(script_1_step_9_minute.Value, script_1_step_9_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_9_minute.Value, script_1_step_9_sekunde.Value) & " " & script_1_step_9_cmda.SelectedIndex & " " & script_1_step_9_cmdb.SelectedIndex, "ok")
        ' script_1_step_10 is "0 9", the last of script 1's ten steps. The step number in the text
        ' never reaches 10.
        connection.write_uac5("write script 0 9 " & functions.get_seq_highbyte(script_1_step_10_minute.Value, script_1_step_10_sekunde.Value) & " " & functions.get_seq_lowbyte(script_1_step_10_minute.Value, script_1_step_10_sekunde.Value) & " " & script_1_step_10_cmda.SelectedIndex & " " & script_1_step_10_cmdb.SelectedIndex, "ok")

        ' Script 2 starts here, so the first number becomes 1 and script_2_step_1 is "1 0".
        connection.write_uac5("write script 1 0 " & functions.get_seq_highbyte(script_2_step_1_minute.Value, script_2_step_1_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_1_minute.Value, script_2_step_1_sekunde.Value) & " " & script_2_step_1_cmda.SelectedIndex & " " & script_2_step_1_cmdb.SelectedIndex, "ok")
        ' script_2_step_2 is "1 1", one below each number in the control name.
        connection.write_uac5("write script 1 1 " & functions.get_seq_highbyte(script_2_step_2_minute.Value, script_2_step_2_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_2_minute.Value, script_2_step_2_sekunde.Value) & " " & script_2_step_2_cmda.SelectedIndex & " " & script_2_step_2_cmdb.SelectedIndex, "ok")
        ' script_2_step_3 is "1 2". The minute and sekunde controls are passed as .Value, so the
        ' helpers receive numbers, not controls.
        connection.write_uac5("write script 1 2 " & functions.get_seq_highbyte(script_2_step_3_minute.Value, script_2_step_3_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_3_minute.Value, script_2_step_3_sekunde.Value) & " " & script_2_step_3_cmda.SelectedIndex & " " & script_2_step_3_cmdb.SelectedIndex, "ok")
        ' script_2_step_4 is "1 3". The string is built left to right, so get_seq_highbyte runs
        ' before get_seq_lowbyte.
        connection.write_uac5("write script 1 3 " & functions.get_seq_highbyte(script_2_step_4_minute.Value, script_2_step_4_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_4_minute.Value, script_2_step_4_sekunde.Value) & " " & script_2_step_4_cmda.SelectedIndex & " " & script_2_step_4_cmdb.SelectedIndex, "ok")
        ' script_2_step_5 is "1 4". A step whose minute and sekunde are both 0 still gets a full
        ' line, because no step is skipped.
        connection.write_uac5("write script 1 4 " & functions.get_seq_highbyte(script_2_step_5_minute.Value, script_2_step_5_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_5_minute.Value, script_2_step_5_sekunde.Value) & " " & script_2_step_5_cmda.SelectedIndex & " " & script_2_step_5_cmdb.SelectedIndex, "ok")
        ' script_2_step_6 is "1 5". If its cmda box has nothing chosen, the fifth field after
        ' "script" is -1.
        connection.write_uac5("write script 1 5 " & functions.get_seq_highbyte(script_2_step_6_minute.Value, script_2_step_6_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_6_minute.Value, script_2_step_6_sekunde.Value) & " " & script_2_step_6_cmda.SelectedIndex & " " & script_2_step_6_cmdb.SelectedIndex, "ok")
        ' script_2_step_7 is "1 6". Its cmda and cmdb go out as list positions, as in the startup
        ' and trigger blocks.
        connection.write_uac5("write script 1 6 " & functions.get_seq_highbyte(script_2_step_7_minute.Value, script_2_step_7_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_7_minute.Value, script_2_step_7_sekunde.Value) & " " & script_2_step_7_cmda.SelectedIndex & " " & script_2_step_7_cmdb.SelectedIndex, "ok")
        ' script_2_step_8 is "1 7". There is no separator line between scripts; the first number
        ' in each line is the only thing that groups steps.
        connection.write_uac5("write script 1 7 " & functions.get_seq_highbyte(script_2_step_8_minute.Value, script_2_step_8_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_8_minute.Value, script_2_step_8_sekunde.Value) & " " & script_2_step_8_cmda.SelectedIndex & " " & script_2_step_8_cmdb.SelectedIndex, "ok")
        ' script_2_step_9 is "1 8". Its time pair comes only from the script_2_step_9 minute and
        ' sekunde controls.
        connection.write_uac5("write script 1 8 " & functions.get_seq_highbyte(script_2_step_9_minute.Value, script_2_step_9_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_9_minute.Value, script_2_step_9_sekunde.Value) & " " & script_2_step_9_cmda.SelectedIndex & " " & script_2_step_9_cmdb.SelectedIndex, "ok")
        ' script_2_step_10 is "1 9", closing script 2 after its tenth line.
        connection.write_uac5("write script 1 9 " & functions.get_seq_highbyte(script_2_step_10_minute.Value, script_2_step_10_sekunde.Value) & " " & functions.get_seq_lowbyte(script_2_step_10_minute.Value, script_2_step_10_sekunde.Value) & " " & script_2_step_10_cmda.SelectedIndex & " " & script_2_step_10_cmdb.SelectedIndex, "ok")

        ' Script 3 begins, so script_3_step_1 is "2 0".
        connection.write_uac5("write script 2 0 " & functions.get_seq_highbyte(script_3_step_1_minute.Value, script_3_step_1_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_1_minute.Value, script_3_step_1_sekunde.Value) & " " & script_3_step_1_cmda.SelectedIndex & " " & script_3_step_1_cmdb.SelectedIndex, "ok")
        ' script_3_step_2 is "2 1". Ten lines per script across eight scripts give the 80 step
        ' commands.
        connection.write_uac5("write script 2 1 " & functions.get_seq_highbyte(script_3_step_2_minute.Value, script_3_step_2_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_2_minute.Value, script_3_step_2_sekunde.Value) & " " & script_3_step_2_cmda.SelectedIndex & " " & script_3_step_2_cmdb.SelectedIndex, "ok")
        ' script_3_step_3 is "2 2". Each step line makes two calls into functions, one for each
        ' half of the step time.
        connection.write_uac5("write script 2 2 " & functions.get_seq_highbyte(script_3_step_3_minute.Value, script_3_step_3_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_3_minute.Value, script_3_step_3_sekunde.Value) & " " & script_3_step_3_cmda.SelectedIndex & " " & script_3_step_3_cmdb.SelectedIndex, "ok")
        ' script_3_step_4 is "2 3". With cmda at position 0 and cmdb at position 0, the last two
        ' fields are "0 0".
        connection.write_uac5("write script 2 3 " & functions.get_seq_highbyte(script_3_step_4_minute.Value, script_3_step_4_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_4_minute.Value, script_3_step_4_sekunde.Value) & " " & script_3_step_4_cmda.SelectedIndex & " " & script_3_step_4_cmdb.SelectedIndex, "ok")
        ' script_3_step_5 is "2 4". Steps are sent even when both boxes are empty, with -1 in each
        ' index field.
        connection.write_uac5("write script 2 4 " & functions.get_seq_highbyte(script_3_step_5_minute.Value, script_3_step_5_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_5_minute.Value, script_3_step_5_sekunde.Value) & " " & script_3_step_5_cmda.SelectedIndex & " " & script_3_step_5_cmdb.SelectedIndex, "ok")
        ' script_3_step_6 is "2 5". Each value is joined with a single space, as on every other
        ' line in the handler.
        connection.write_uac5("write script 2 5 " & functions.get_seq_highbyte(script_3_step_6_minute.Value, script_3_step_6_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_6_minute.Value, script_3_step_6_sekunde.Value) & " " & script_3_step_6_cmda.SelectedIndex & " " & script_3_step_6_cmdb.SelectedIndex, "ok")
        ' script_3_step_7 is "2 6". The six values follow "write script " in the same order as
        ' every other step.
        connection.write_uac5("write script 2 6 " & functions.get_seq_highbyte(script_3_step_7_minute.Value, script_3_step_7_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_7_minute.Value, script_3_step_7_sekunde.Value) & " " & script_3_step_7_cmda.SelectedIndex & " " & script_3_step_7_cmdb.SelectedIndex, "ok")
        ' script_3_step_8 is "2 7". The controls named here must all carry step_8, or this line
        ' mixes in values from another step.
        connection.write_uac5("write script 2 7 " & functions.get_seq_highbyte(script_3_step_8_minute.Value, script_3_step_8_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_8_minute.Value, script_3_step_8_sekunde.Value) & " " & script_3_step_8_cmda.SelectedIndex & " " & script_3_step_8_cmdb.SelectedIndex, "ok")
        ' script_3_step_9 is "2 8". The two helper calls sit side by side in the string, with the
        ' high value first.
        connection.write_uac5("write script 2 8 " & functions.get_seq_highbyte(script_3_step_9_minute.Value, script_3_step_9_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_9_minute.Value, script_3_step_9_sekunde.Value) & " " & script_3_step_9_cmda.SelectedIndex & " " & script_3_step_9_cmdb.SelectedIndex, "ok")
        ' script_3_step_10 is "2 9", the last line of script 3.
        connection.write_uac5("write script 2 9 " & functions.get_seq_highbyte(script_3_step_10_minute.Value, script_3_step_10_sekunde.Value) & " " & functions.get_seq_lowbyte(script_3_step_10_minute.Value, script_3_step_10_sekunde.Value) & " " & script_3_step_10_cmda.SelectedIndex & " " & script_3_step_10_cmdb.SelectedIndex, "ok")

        ' Script 4 begins, so script_4_step_1 is "3 0".
        connection.write_uac5("write script 3 0 " & functions.get_seq_highbyte(script_4_step_1_minute.Value, script_4_step_1_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_1_minute.Value, script_4_step_1_sekunde.Value) & " " & script_4_step_1_cmda.SelectedIndex & " " & script_4_step_1_cmdb.SelectedIndex, "ok")
        ' script_4_step_2 is "3 1". As elsewhere, the fields are script, step, high, low, cmda and
        ' cmdb.
        connection.write_uac5("write script 3 1 " & functions.get_seq_highbyte(script_4_step_2_minute.Value, script_4_step_2_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_2_minute.Value, script_4_step_2_sekunde.Value) & " " & script_4_step_2_cmda.SelectedIndex & " " & script_4_step_2_cmdb.SelectedIndex, "ok")
        ' script_4_step_3 is "3 2". Both helper calls receive minute first and sekunde second.
        connection.write_uac5("write script 3 2 " & functions.get_seq_highbyte(script_4_step_3_minute.Value, script_4_step_3_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_3_minute.Value, script_4_step_3_sekunde.Value) & " " & script_4_step_3_cmda.SelectedIndex & " " & script_4_step_3_cmdb.SelectedIndex, "ok")
        ' script_4_step_4 is "3 3". If cmda is at position 2 and cmdb is empty, the line ends "2
        ' -1".
        connection.write_uac5("write script 3 3 " & functions.get_seq_highbyte(script_4_step_4_minute.Value, script_4_step_4_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_4_minute.Value, script_4_step_4_sekunde.Value) & " " & script_4_step_4_cmda.SelectedIndex & " " & script_4_step_4_cmdb.SelectedIndex, "ok")
        ' script_4_step_5 is "3 4". The step is addressed by its two numbers, so its place among
        ' the 80 lines only changes when it is sent.
        connection.write_uac5("write script 3 4 " & functions.get_seq_highbyte(script_4_step_5_minute.Value, script_4_step_5_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_5_minute.Value, script_4_step_5_sekunde.Value) & " " & script_4_step_5_cmda.SelectedIndex & " " & script_4_step_5_cmdb.SelectedIndex, "ok")
        ' script_4_step_6 is "3 5". Its time pair is computed from the script_4_step_6 controls
        ' alone.
        connection.write_uac5("write script 3 5 " & functions.get_seq_highbyte(script_4_step_6_minute.Value, script_4_step_6_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_6_minute.Value, script_4_step_6_sekunde.Value) & " " & script_4_step_6_cmda.SelectedIndex & " " & script_4_step_6_cmdb.SelectedIndex, "ok")
        ' script_4_step_7 is "3 6". This is the worked case for script 4, step 7: the control
        ' numbers 4 and 7 become 3 and 6.
        connection.write_uac5("write script 3 6 " & functions.get_seq_highbyte(script_4_step_7_minute.Value, script_4_step_7_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_7_minute.Value, script_4_step_7_sekunde.Value) & " " & script_4_step_7_cmda.SelectedIndex & " " & script_4_step_7_cmdb.SelectedIndex, "ok")
        ' script_4_step_8 is "3 7". Its cmda and cmdb indices follow the two time values.
        connection.write_uac5("write script 3 7 " & functions.get_seq_highbyte(script_4_step_8_minute.Value, script_4_step_8_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_8_minute.Value, script_4_step_8_sekunde.Value) & " " & script_4_step_8_cmda.SelectedIndex & " " & script_4_step_8_cmdb.SelectedIndex, "ok")
        ' script_4_step_9 is "3 8". Like every step line it is sent whether or not the step is in
        ' use.
        connection.write_uac5("write script 3 8 " & functions.get_seq_highbyte(script_4_step_9_minute.Value, script_4_step_9_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_9_minute.Value, script_4_step_9_sekunde.Value) & " " & script_4_step_9_cmda.SelectedIndex & " " & script_4_step_9_cmdb.SelectedIndex, "ok")
        ' script_4_step_10 is "3 9", ending script 4 and the first half of the eight scripts.
        connection.write_uac5("write script 3 9 " & functions.get_seq_highbyte(script_4_step_10_minute.Value, script_4_step_10_sekunde.Value) & " " & functions.get_seq_lowbyte(script_4_step_10_minute.Value, script_4_step_10_sekunde.Value) & " " & script_4_step_10_cmda.SelectedIndex & " " & script_4_step_10_cmdb.SelectedIndex, "ok")

        ' Script 5 begins, so script_5_step_1 is "4 0".
        connection.write_uac5("write script 4 0 " & functions.get_seq_highbyte(script_5_step_1_minute.Value, script_5_step_1_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_1_minute.Value, script_5_step_1_sekunde.Value) & " " & script_5_step_1_cmda.SelectedIndex & " " & script_5_step_1_cmdb.SelectedIndex, "ok")
        ' script_5_step_2 is "4 1". The high and low values are computed afresh for this line and
        ' are not kept after it.
        connection.write_uac5("write script 4 1 " & functions.get_seq_highbyte(script_5_step_2_minute.Value, script_5_step_2_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_2_minute.Value, script_5_step_2_sekunde.Value) & " " & script_5_step_2_cmda.SelectedIndex & " " & script_5_step_2_cmdb.SelectedIndex, "ok")
        ' script_5_step_3 is "4 2". An empty cmda sends -1 as the fifth field.
        connection.write_uac5("write script 4 2 " & functions.get_seq_highbyte(script_5_step_3_minute.Value, script_5_step_3_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_3_minute.Value, script_5_step_3_sekunde.Value) & " " & script_5_step_3_cmda.SelectedIndex & " " & script_5_step_3_cmdb.SelectedIndex, "ok")
        ' script_5_step_4 is "4 3". The minute and sekunde pair is passed unchanged to both
        ' helpers.
        connection.write_uac5("write script 4 3 " & functions.get_seq_highbyte(script_5_step_4_minute.Value, script_5_step_4_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_4_minute.Value, script_5_step_4_sekunde.Value) & " " & script_5_step_4_cmda.SelectedIndex & " " & script_5_step_4_cmdb.SelectedIndex, "ok")
        ' script_5_step_5 is "4 4". With cmda at position 1 and cmdb at position 4, the line ends
        ' "1 4".
        connection.write_uac5("write script 4 4 " & functions.get_seq_highbyte(script_5_step_5_minute.Value, script_5_step_5_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_5_minute.Value, script_5_step_5_sekunde.Value) & " " & script_5_step_5_cmda.SelectedIndex & " " & script_5_step_5_cmdb.SelectedIndex, "ok")
        ' script_5_step_6 is "4 5". All six values are separated by single spaces.
        connection.write_uac5("write script 4 5 " & functions.get_seq_highbyte(script_5_step_6_minute.Value, script_5_step_6_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_6_minute.Value, script_5_step_6_sekunde.Value) & " " & script_5_step_6_cmda.SelectedIndex & " " & script_5_step_6_cmdb.SelectedIndex, "ok")
        ' script_5_step_7 is "4 6". The step number comes from the literal text, not from the
        ' control name.
        connection.write_uac5("write script 4 6 " & functions.get_seq_highbyte(script_5_step_7_minute.Value, script_5_step_7_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_7_minute.Value, script_5_step_7_sekunde.Value) & " " & script_5_step_7_cmda.SelectedIndex & " " & script_5_step_7_cmdb.SelectedIndex, "ok")
        ' script_5_step_8 is "4 7". The high value is the third field after "write", counting
        ' "script" as the first.
        connection.write_uac5("write script 4 7 " & functions.get_seq_highbyte(script_5_step_8_minute.Value, script_5_step_8_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_8_minute.Value, script_5_step_8_sekunde.Value) & " " & script_5_step_8_cmda.SelectedIndex & " " & script_5_step_8_cmdb.SelectedIndex, "ok")
        ' script_5_step_9 is "4 8". Its indices are list positions, so reordering the cmda list
        ' changes what this step sends.
        connection.write_uac5("write script 4 8 " & functions.get_seq_highbyte(script_5_step_9_minute.Value, script_5_step_9_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_9_minute.Value, script_5_step_9_sekunde.Value) & " " & script_5_step_9_cmda.SelectedIndex & " " & script_5_step_9_cmdb.SelectedIndex, "ok")
        ' script_5_step_10 is "4 9", the tenth and last step of script 5.
        connection.write_uac5("write script 4 9 " & functions.get_seq_highbyte(script_5_step_10_minute.Value, script_5_step_10_sekunde.Value) & " " & functions.get_seq_lowbyte(script_5_step_10_minute.Value, script_5_step_10_sekunde.Value) & " " & script_5_step_10_cmda.SelectedIndex & " " & script_5_step_10_cmdb.SelectedIndex, "ok")

        ' Script 6 begins, so script_6_step_1 is "5 0".
        connection.write_uac5("write script 5 0 " & functions.get_seq_highbyte(script_6_step_1_minute.Value, script_6_step_1_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_1_minute.Value, script_6_step_1_sekunde.Value) & " " & script_6_step_1_cmda.SelectedIndex & " " & script_6_step_1_cmdb.SelectedIndex, "ok")
        ' script_6_step_2 is "5 1". Both halves of the time come from the script_6_step_2 minute
        ' and sekunde controls.
        connection.write_uac5("write script 5 1 " & functions.get_seq_highbyte(script_6_step_2_minute.Value, script_6_step_2_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_2_minute.Value, script_6_step_2_sekunde.Value) & " " & script_6_step_2_cmda.SelectedIndex & " " & script_6_step_2_cmdb.SelectedIndex, "ok")
        ' script_6_step_3 is "5 2". The fields keep the same order as every other step: script,
        ' step, high, low, cmda, cmdb.
        connection.write_uac5("write script 5 2 " & functions.get_seq_highbyte(script_6_step_3_minute.Value, script_6_step_3_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_3_minute.Value, script_6_step_3_sekunde.Value) & " " & script_6_step_3_cmda.SelectedIndex & " " & script_6_step_3_cmdb.SelectedIndex, "ok")
        ' script_6_step_4 is "5 3". With nothing chosen in either box, the line ends "-1 -1".
        connection.write_uac5("write script 5 3 " & functions.get_seq_highbyte(script_6_step_4_minute.Value, script_6_step_4_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_4_minute.Value, script_6_step_4_sekunde.Value) & " " & script_6_step_4_cmda.SelectedIndex & " " & script_6_step_4_cmdb.SelectedIndex, "ok")
        ' script_6_step_5 is "5 4". Steps inside a script go out in ascending order.
        connection.write_uac5("write script 5 4 " & functions.get_seq_highbyte(script_6_step_5_minute.Value, script_6_step_5_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_5_minute.Value, script_6_step_5_sekunde.Value) & " " & script_6_step_5_cmda.SelectedIndex & " " & script_6_step_5_cmdb.SelectedIndex, "ok")
        ' script_6_step_6 is "5 5", the one step where both numbers are the same and equal to
        ' five.
        connection.write_uac5("write script 5 5 " & functions.get_seq_highbyte(script_6_step_6_minute.Value, script_6_step_6_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_6_minute.Value, script_6_step_6_sekunde.Value) & " " & script_6_step_6_cmda.SelectedIndex & " " & script_6_step_6_cmdb.SelectedIndex, "ok")
        ' script_6_step_7 is "5 6". get_seq_highbyte runs first as the string is built left to
        ' right.
        connection.write_uac5("write script 5 6 " & functions.get_seq_highbyte(script_6_step_7_minute.Value, script_6_step_7_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_7_minute.Value, script_6_step_7_sekunde.Value) & " " & script_6_step_7_cmda.SelectedIndex & " " & script_6_step_7_cmdb.SelectedIndex, "ok")
        ' script_6_step_8 is "5 7". Its cmda and cmdb are read when this line is built.
        connection.write_uac5("write script 5 7 " & functions.get_seq_highbyte(script_6_step_8_minute.Value, script_6_step_8_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_8_minute.Value, script_6_step_8_sekunde.Value) & " " & script_6_step_8_cmda.SelectedIndex & " " & script_6_step_8_cmdb.SelectedIndex, "ok")
        ' script_6_step_9 is "5 8". The literal "5 8" has to be edited by hand if the line is
        ' copied for another step.
        connection.write_uac5("write script 5 8 " & functions.get_seq_highbyte(script_6_step_9_minute.Value, script_6_step_9_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_9_minute.Value, script_6_step_9_sekunde.Value) & " " & script_6_step_9_cmda.SelectedIndex & " " & script_6_step_9_cmdb.SelectedIndex, "ok")
        ' script_6_step_10 is "5 9", the closing step of script 6.
        connection.write_uac5("write script 5 9 " & functions.get_seq_highbyte(script_6_step_10_minute.Value, script_6_step_10_sekunde.Value) & " " & functions.get_seq_lowbyte(script_6_step_10_minute.Value, script_6_step_10_sekunde.Value) & " " & script_6_step_10_cmda.SelectedIndex & " " & script_6_step_10_cmdb.SelectedIndex, "ok")

        ' Script 7 begins, so script_7_step_1 is "6 0".
        connection.write_uac5("write script 6 0 " & functions.get_seq_highbyte(script_7_step_1_minute.Value, script_7_step_1_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_1_minute.Value, script_7_step_1_sekunde.Value) & " " & script_7_step_1_cmda.SelectedIndex & " " & script_7_step_1_cmdb.SelectedIndex, "ok")
        ' script_7_step_2 is "6 1". The two time values come from one minute and sekunde pair.
        connection.write_uac5("write script 6 1 " & functions.get_seq_highbyte(script_7_step_2_minute.Value, script_7_step_2_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_2_minute.Value, script_7_step_2_sekunde.Value) & " " & script_7_step_2_cmda.SelectedIndex & " " & script_7_step_2_cmdb.SelectedIndex, "ok")
        ' script_7_step_3 is "6 2". With cmda at position 2 and cmdb at position 3, the line ends
        ' "2 3".
        connection.write_uac5("write script 6 2 " & functions.get_seq_highbyte(script_7_step_3_minute.Value, script_7_step_3_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_3_minute.Value, script_7_step_3_sekunde.Value) & " " & script_7_step_3_cmda.SelectedIndex & " " & script_7_step_3_cmdb.SelectedIndex, "ok")
        ' script_7_step_4 is "6 3". Its fields follow the same order as all the other step lines.
        connection.write_uac5("write script 6 3 " & functions.get_seq_highbyte(script_7_step_4_minute.Value, script_7_step_4_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_4_minute.Value, script_7_step_4_sekunde.Value) & " " & script_7_step_4_cmda.SelectedIndex & " " & script_7_step_4_cmdb.SelectedIndex, "ok")
        ' script_7_step_5 is "6 4". An empty cmdb sends -1 as the last field.
        connection.write_uac5("write script 6 4 " & functions.get_seq_highbyte(script_7_step_5_minute.Value, script_7_step_5_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_5_minute.Value, script_7_step_5_sekunde.Value) & " " & script_7_step_5_cmda.SelectedIndex & " " & script_7_step_5_cmdb.SelectedIndex, "ok")
        ' script_7_step_6 is "6 5". The minute value is always the first argument to both helpers.
        connection.write_uac5("write script 6 5 " & functions.get_seq_highbyte(script_7_step_6_minute.Value, script_7_step_6_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_6_minute.Value, script_7_step_6_sekunde.Value) & " " & script_7_step_6_cmda.SelectedIndex & " " & script_7_step_6_cmdb.SelectedIndex, "ok")
        ' script_7_step_7 is "6 6". It is sent like every other step, whatever its values are.
        connection.write_uac5("write script 6 6 " & functions.get_seq_highbyte(script_7_step_7_minute.Value, script_7_step_7_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_7_minute.Value, script_7_step_7_sekunde.Value) & " " & script_7_step_7_cmda.SelectedIndex & " " & script_7_step_7_cmdb.SelectedIndex, "ok")
        ' script_7_step_8 is "6 7". Its control names all carry script_7 and step_8.
        connection.write_uac5("write script 6 7 " & functions.get_seq_highbyte(script_7_step_8_minute.Value, script_7_step_8_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_8_minute.Value, script_7_step_8_sekunde.Value) & " " & script_7_step_8_cmda.SelectedIndex & " " & script_7_step_8_cmdb.SelectedIndex, "ok")
        ' script_7_step_9 is "6 8". The high value comes before the low value.
        connection.write_uac5("write script 6 8 " & functions.get_seq_highbyte(script_7_step_9_minute.Value, script_7_step_9_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_9_minute.Value, script_7_step_9_sekunde.Value) & " " & script_7_step_9_cmda.SelectedIndex & " " & script_7_step_9_cmdb.SelectedIndex, "ok")
        ' script_7_step_10 is "6 9", the last step of script 7.
        connection.write_uac5("write script 6 9 " & functions.get_seq_highbyte(script_7_step_10_minute.Value, script_7_step_10_sekunde.Value) & " " & functions.get_seq_lowbyte(script_7_step_10_minute.Value, script_7_step_10_sekunde.Value) & " " & script_7_step_10_cmda.SelectedIndex & " " & script_7_step_10_cmdb.SelectedIndex, "ok")

        ' Script 8, the last script, begins here, so script_8_step_1 is "7 0".
        connection.write_uac5("write script 7 0 " & functions.get_seq_highbyte(script_8_step_1_minute.Value, script_8_step_1_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_1_minute.Value, script_8_step_1_sekunde.Value) & " " & script_8_step_1_cmda.SelectedIndex & " " & script_8_step_1_cmdb.SelectedIndex, "ok")
        ' script_8_step_2 is "7 1". Like every step line, it makes two helper calls and reads two
        ' list boxes.
        connection.write_uac5("write script 7 1 " & functions.get_seq_highbyte(script_8_step_2_minute.Value, script_8_step_2_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_2_minute.Value, script_8_step_2_sekunde.Value) & " " & script_8_step_2_cmda.SelectedIndex & " " & script_8_step_2_cmdb.SelectedIndex, "ok")
        ' script_8_step_3 is "7 2". An empty cmda sends -1 as the fifth field.
        connection.write_uac5("write script 7 2 " & functions.get_seq_highbyte(script_8_step_3_minute.Value, script_8_step_3_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_3_minute.Value, script_8_step_3_sekunde.Value) & " " & script_8_step_3_cmda.SelectedIndex & " " & script_8_step_3_cmdb.SelectedIndex, "ok")
        ' script_8_step_4 is "7 3". Both helper calls take the script_8_step_4 minute and sekunde
        ' values.
        connection.write_uac5("write script 7 3 " & functions.get_seq_highbyte(script_8_step_4_minute.Value, script_8_step_4_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_4_minute.Value, script_8_step_4_sekunde.Value) & " " & script_8_step_4_cmda.SelectedIndex & " " & script_8_step_4_cmdb.SelectedIndex, "ok")
        ' script_8_step_5 is "7 4". With cmda at position 4 and cmdb at position 0, the line ends
        ' "4 0".
        connection.write_uac5("write script 7 4 " & functions.get_seq_highbyte(script_8_step_5_minute.Value, script_8_step_5_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_5_minute.Value, script_8_step_5_sekunde.Value) & " " & script_8_step_5_cmda.SelectedIndex & " " & script_8_step_5_cmdb.SelectedIndex, "ok")
        ' script_8_step_6 is "7 5". The literal script and step numbers stay fixed whatever the
        ' controls hold.
        connection.write_uac5("write script 7 5 " & functions.get_seq_highbyte(script_8_step_6_minute.Value, script_8_step_6_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_6_minute.Value, script_8_step_6_sekunde.Value) & " " & script_8_step_6_cmda.SelectedIndex & " " & script_8_step_6_cmdb.SelectedIndex, "ok")
        ' script_8_step_7 is "7 6". Its six fields are separated by single spaces.
        connection.write_uac5("write script 7 6 " & functions.get_seq_highbyte(script_8_step_7_minute.Value, script_8_step_7_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_7_minute.Value, script_8_step_7_sekunde.Value) & " " & script_8_step_7_cmda.SelectedIndex & " " & script_8_step_7_cmdb.SelectedIndex, "ok")
        ' script_8_step_8 is "7 7". The high value is third after "write" and the low value
        ' fourth.
        connection.write_uac5("write script 7 7 " & functions.get_seq_highbyte(script_8_step_8_minute.Value, script_8_step_8_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_8_minute.Value, script_8_step_8_sekunde.Value) & " " & script_8_step_8_cmda.SelectedIndex & " " & script_8_step_8_cmdb.SelectedIndex, "ok")
        ' script_8_step_9 is "7 8". Its cmda and cmdb are list positions, not the item text.
        connection.write_uac5("write script 7 8 " & functions.get_seq_highbyte(script_8_step_9_minute.Value, script_8_step_9_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_9_minute.Value, script_8_step_9_sekunde.Value) & " " & script_8_step_9_cmda.SelectedIndex & " " & script_8_step_9_cmdb.SelectedIndex, "ok")
        ' script_8_step_10 is "7 9", the 80th and last step line. The sequence block follows.
        connection.write_uac5("write script 7 9 " & functions.get_seq_highbyte(script_8_step_10_minute.Value, script_8_step_10_sekunde.Value) & " " & functions.get_seq_lowbyte(script_8_step_10_minute.Value, script_8_step_10_sekunde.Value) & " " & script_8_step_10_cmda.SelectedIndex & " " & script_8_step_10_cmdb.SelectedIndex, "ok")


        ' Each sequence takes four commands in this order: start, stop, intervall and command. The
        ' mask computed here belongs to this sequence's start line only.
        weekdaymask = generate_weekday_mask(sequence_1_aktiv, sequence_1_montag, sequence_1_dienstag, sequence_1_mittwoch, sequence_1_donnerstag, sequence_1_freitag, sequence_1_samstag, sequence_1_sonntag)
        ' The start command carries the hour and minute from the form and a fixed 0 in the seconds
        ' position, so a sequence can only start on a whole minute. The weekday mask is the last
        ' field and is sent only with start.
        connection.write_uac5("write sequence 0 start " & sequence_1_start_stunde.Value & " " & sequence_1_start_minute.Value & " 0 " & weekdaymask, "ok")
        ' The stop command uses the same hour, minute, 0 layout but carries no mask, so a stop
        ' time also always falls on a whole minute.
        connection.write_uac5("write sequence 0 stop " & sequence_1_end_stunde.Value & " " & sequence_1_end_minute.Value & " 0 ", "ok")
        ' The interval is entered as hours, minutes and seconds but sent as two values, from
        ' get_sequence_highbyte and get_sequence_lowbyte. Both calls take the same three controls
        ' in the same order. A change to the arguments of one call has to be made in the other as
        ' well.
        connection.write_uac5("write sequence 0 intervall " & functions.get_sequence_highbyte(sequence_1_intervall_stunde.Value, sequence_1_intervall_minute.Value, sequence_1_intervall_sekunde.Value) & " " & functions.get_sequence_lowbyte(sequence_1_intervall_stunde.Value, sequence_1_intervall_minute.Value, sequence_1_intervall_sekunde.Value), "ok")
        ' As in the other blocks, the command pair goes out as the list positions of the cmda and
        ' cmdb boxes.
        connection.write_uac5("write sequence 0 command " & sequence_1_cmda.SelectedIndex & " " & sequence_1_cmdb.SelectedIndex, "ok")


        weekdaymask = generate_weekday_mask(sequence_2_aktiv, sequence_2_montag, sequence_2_dienstag, sequence_2_mittwoch, sequence_2_donnerstag, sequence_2_freitag, sequence_2_samstag, sequence_2_sonntag)
        ' Sequence 2 is number 1. A start of 7:15 gives "write sequence 1 start 7 15 0" followed
        ' by the mask as a decimal number.
        connection.write_uac5("write sequence 1 start " & sequence_2_start_stunde.Value & " " & sequence_2_start_minute.Value & " 0 " & weekdaymask, "ok")
        ' The stop time uses the end_stunde and end_minute controls, not the start ones. For 18:00
        ' the text is "write sequence 1 stop 18 0 0 ", ending in the space after the 0.
        connection.write_uac5("write sequence 1 stop " & sequence_2_end_stunde.Value & " " & sequence_2_end_minute.Value & " 0 ", "ok")
        ' The interval for number 1 comes from the sequence_2 intervall controls, passed as hours,
        ' minutes and seconds to both helpers.
        connection.write_uac5("write sequence 1 intervall " & functions.get_sequence_highbyte(sequence_2_intervall_stunde.Value, sequence_2_intervall_minute.Value, sequence_2_intervall_sekunde.Value) & " " & functions.get_sequence_lowbyte(sequence_2_intervall_stunde.Value, sequence_2_intervall_minute.Value, sequence_2_intervall_sekunde.Value), "ok")
        ' The command pair for number 1 is the last of its four lines. The next sequence's mask is
        ' computed only after it.
        connection.write_uac5("write sequence 1 command " & sequence_2_cmda.SelectedIndex & " " & sequence_2_cmdb.SelectedIndex, "ok")


        ' Sequence 3's mask. The aktiv box and the seven day boxes are all sequence_3 controls.
        weekdaymask = generate_weekday_mask(sequence_3_aktiv, sequence_3_montag, sequence_3_dienstag, sequence_3_mittwoch, sequence_3_donnerstag, sequence_3_freitag, sequence_3_samstag, sequence_3_sonntag)
        ' Sequence 3 is number 2. The literal " 0 " between the minute and the mask is the seconds
        ' field.
        connection.write_uac5("write sequence 2 start " & sequence_3_start_stunde.Value & " " & sequence_3_start_minute.Value & " 0 " & weekdaymask, "ok")
        ' The stop line for number 2 never carries a mask, so the mask reaches the device only
        ' through the start line above.
        connection.write_uac5("write sequence 2 stop " & sequence_3_end_stunde.Value & " " & sequence_3_end_minute.Value & " 0 ", "ok")
        ' The interval for number 2. The first value comes from get_sequence_highbyte and the
        ' second from get_sequence_lowbyte.
        connection.write_uac5("write sequence 2 intervall " & functions.get_sequence_highbyte(sequence_3_intervall_stunde.Value, sequence_3_intervall_minute.Value, sequence_3_intervall_sekunde.Value) & " " & functions.get_sequence_lowbyte(sequence_3_intervall_stunde.Value, sequence_3_intervall_minute.Value, sequence_3_intervall_sekunde.Value), "ok")
        ' The command pair for number 2. An empty cmdb sends -1 as the last field.
        connection.write_uac5("write sequence 2 command " & sequence_3_cmda.SelectedIndex & " " & sequence_3_cmdb.SelectedIndex, "ok")


        ' Sequence 4's mask, computed just before sequence 3's start line uses it.
        weekdaymask = generate_weekday_mask(sequence_4_aktiv, sequence_4_montag, sequence_4_dienstag, sequence_4_mittwoch, sequence_4_donnerstag, sequence_4_freitag, sequence_4_samstag, sequence_4_sonntag)
        ' Sequence 4 is number 3. The start hour comes first and the start minute second; at 0:00
        ' the time part is "0 0 0".
        connection.write_uac5("write sequence 3 start " & sequence_4_start_stunde.Value & " " & sequence_4_start_minute.Value & " 0 " & weekdaymask, "ok")
        ' The stop line for number 3 has the same three-field time layout as the start line,
        ' without the mask.
        connection.write_uac5("write sequence 3 stop " & sequence_4_end_stunde.Value & " " & sequence_4_end_minute.Value & " 0 ", "ok")
        ' The interval for number 3. Both helpers take the three sequence_4 intervall values in
        ' the same order.
        connection.write_uac5("write sequence 3 intervall " & functions.get_sequence_highbyte(sequence_4_intervall_stunde.Value, sequence_4_intervall_minute.Value, sequence_4_intervall_sekunde.Value) & " " & functions.get_sequence_lowbyte(sequence_4_intervall_stunde.Value, sequence_4_intervall_minute.Value, sequence_4_intervall_sekunde.Value), "ok")
        ' The command pair for number 3. It is sent after its start, stop and interval lines.
        connection.write_uac5("write sequence 3 command " & sequence_4_cmda.SelectedIndex & " " & sequence_4_cmdb.SelectedIndex, "ok")


        ' Sequence 5's mask. It opens the second half of the eight sequences.
        weekdaymask = generate_weekday_mask(sequence_5_aktiv, sequence_5_montag, sequence_5_dienstag, sequence_5_mittwoch, sequence_5_donnerstag, sequence_5_freitag, sequence_5_samstag, sequence_5_sonntag)
        ' Sequence 5 is number 4. Its start time and mask go out together in this single line.
        connection.write_uac5("write sequence 4 start " & sequence_5_start_stunde.Value & " " & sequence_5_start_minute.Value & " 0 " & weekdaymask, "ok")
        ' The stop line for number 4 uses the sequence_5 end controls. For 22:30 it reads "write
        ' sequence 4 stop 22 30 0 ".
        connection.write_uac5("write sequence 4 stop " & sequence_5_end_stunde.Value & " " & sequence_5_end_minute.Value & " 0 ", "ok")
        ' The interval for number 4. The two values follow the keyword "intervall", with the high
        ' value first.
        connection.write_uac5("write sequence 4 intervall " & functions.get_sequence_highbyte(sequence_5_intervall_stunde.Value, sequence_5_intervall_minute.Value, sequence_5_intervall_sekunde.Value) & " " & functions.get_sequence_lowbyte(sequence_5_intervall_stunde.Value, sequence_5_intervall_minute.Value, sequence_5_intervall_sekunde.Value), "ok")
        ' The command pair for number 4. With cmda at position 1 and cmdb at position 2, the text
        ' is "write sequence 4 command 1 2".
        connection.write_uac5("write sequence 4 command " & sequence_5_cmda.SelectedIndex & " " & sequence_5_cmdb.SelectedIndex, "ok")


        weekdaymask = generate_weekday_mask(sequence_6_aktiv, sequence_6_montag, sequence_6_dienstag, sequence_6_mittwoch, sequence_6_donnerstag, sequence_6_freitag, sequence_6_samstag, sequence_6_sonntag)
        ' Sequence 6 is number 5. Because of the fixed 0 seconds field, a start at 12:05 goes out
        ' as "12 5 0".
        connection.write_uac5("write sequence 5 start " & sequence_6_start_stunde.Value & " " & sequence_6_start_minute.Value & " 0 " & weekdaymask, "ok")
        ' The stop line for number 5. Its time comes only from the sequence_6 end_stunde and
        ' end_minute controls.
        connection.write_uac5("write sequence 5 stop " & sequence_6_end_stunde.Value & " " & sequence_6_end_minute.Value & " 0 ", "ok")
        ' The interval for number 5. Changing the arguments of one helper call without the other
        ' would split the interval between two different times.
        connection.write_uac5("write sequence 5 intervall " & functions.get_sequence_highbyte(sequence_6_intervall_stunde.Value, sequence_6_intervall_minute.Value, sequence_6_intervall_sekunde.Value) & " " & functions.get_sequence_lowbyte(sequence_6_intervall_stunde.Value, sequence_6_intervall_minute.Value, sequence_6_intervall_sekunde.Value), "ok")
        ' The command pair for number 5. Both indices are list positions.
        connection.write_uac5("write sequence 5 command " & sequence_6_cmda.SelectedIndex & " " & sequence_6_cmdb.SelectedIndex, "ok")


        ' Sequence 7's mask. The arguments run aktiv, montag through sonntag, all taken from
        ' sequence_7.
        weekdaymask = generate_weekday_mask(sequence_7_aktiv, sequence_7_montag, sequence_7_dienstag, sequence_7_mittwoch, sequence_7_donnerstag, sequence_7_freitag, sequence_7_samstag, sequence_7_sonntag)
        ' Sequence 7 is number 6. The mask is the last field, after the fixed 0 seconds field.
        connection.write_uac5("write sequence 6 start " & sequence_7_start_stunde.Value & " " & sequence_7_start_minute.Value & " 0 " & weekdaymask, "ok")
        ' The stop line for number 6 ends in a space after the 0, as every stop line does.
        connection.write_uac5("write sequence 6 stop " & sequence_7_end_stunde.Value & " " & sequence_7_end_minute.Value & " 0 ", "ok")
        ' The interval for number 6. Its hours, minutes and seconds are read once for each of the
        ' two helper calls.
        connection.write_uac5("write sequence 6 intervall " & functions.get_sequence_highbyte(sequence_7_intervall_stunde.Value, sequence_7_intervall_minute.Value, sequence_7_intervall_sekunde.Value) & " " & functions.get_sequence_lowbyte(sequence_7_intervall_stunde.Value, sequence_7_intervall_minute.Value, sequence_7_intervall_sekunde.Value), "ok")
        ' The command pair for number 6. If neither box has a selection, it sends "-1 -1".
        connection.write_uac5("write sequence 6 command " & sequence_7_cmda.SelectedIndex & " " & sequence_7_cmdb.SelectedIndex, "ok")


        ' Sequence 8's mask, the last value weekdaymask receives in the handler.
        weekdaymask = generate_weekday_mask(sequence_8_aktiv, sequence_8_montag, sequence_8_dienstag, sequence_8_mittwoch, sequence_8_donnerstag, sequence_8_freitag, sequence_8_samstag, sequence_8_sonntag)
        ' Sequence 8 is number 7, the last sequence. A start at 9:00 gives "write sequence 7 start
        ' 9 0 0" followed by the mask.
        connection.write_uac5("write sequence 7 start " & sequence_8_start_stunde.Value & " " & sequence_8_start_minute.Value & " 0 " & weekdaymask, "ok")
        ' The stop line for number 7 carries the sequence_8 end hour and minute with a fixed 0 for
        ' seconds.
        connection.write_uac5("write sequence 7 stop " & sequence_8_end_stunde.Value & " " & sequence_8_end_minute.Value & " 0 ", "ok")
        ' The interval for number 7. The two helper results are joined with one space after
        ' "intervall".
        connection.write_uac5("write sequence 7 intervall " & functions.get_sequence_highbyte(sequence_8_intervall_stunde.Value, sequence_8_intervall_minute.Value, sequence_8_intervall_sekunde.Value) & " " & functions.get_sequence_lowbyte(sequence_8_intervall_stunde.Value, sequence_8_intervall_minute.Value, sequence_8_intervall_sekunde.Value), "ok")
        ' The command pair for number 7 is the 149th and final write. The wait notice is hidden
        ' right after it returns.
        connection.write_uac5("write sequence 7 command " & sequence_8_cmda.SelectedIndex & " " & sequence_8_cmdb.SelectedIndex, "ok")


        ' Reached only after every write above has returned normally. Nothing in this handler
        ' catches an exception or uses Try/Finally, so a write that raises leaves the method
        ' before this line runs.
        warte_form.hide_wait("")
    End Sub

End Class
