' Fills the configuration form from the device when the read button is clicked. The handler sends
' one text command per item through connection.read_uac5, gets the reply back as an array of
' string fields, and writes those fields into the matching controls. It works section by section:
' startup commands, network settings, clock, eight time triggers, sixteen input masks, eight
' scripts of ten steps each and eight sequences. The helpers decode_week_mask, decode_byte_mask,
' get_hour, get_minute and get_second turn packed fields into day flags, mask controls and time
' parts. A wait indicator is shown first, and any exception during the read puts the connection
' into its parse_error state.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is a Click handler, so it runs on the form's thread and waits for each read_uac5 reply
    ''' before it goes on. The commands are sent strictly in the order written, and each reply's
    ''' fields are used before the next call replaces data.
    ''' </summary>
    Private Sub button_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_read.Click

        ' The wait indicator is raised before the Try, so it is already visible when the first
        ' command is sent. It is lowered by the hide_wait call after the last sequence has been
        ' filled in.
        warte_form.show_wait("Reading Data")

        ' One Try covers every read and every assignment. A failure anywhere stops the rest of the
        ' read: a missing field, a field that cannot be read as a number, or a value a control
        ' refuses. Controls filled before the failure keep the new device values, and all later
        ' controls keep what they showed before.
        Try

            ' aktuelle Daten aus dem UAC5 auslesen

            Dim data() As String


            ''''''' Anlaufsteuerung

            data = connection.read_uac5("read startup 0")

            ' data holds strings while SelectedIndex is an Integer, so each field is converted
            ' implicitly when assigned. A reply field of "3" selects the fourth list entry. Text
            ' that cannot be read as a number throws, and control goes to the Catch.
            startup_1_cmda.SelectedIndex = data(0)
            ' Field 1 of each startup reply goes to the second command list of the same row. A
            ' reply with fewer than two fields throws IndexOutOfRangeException here and ends the
            ' whole read.
            startup_1_cmdb.SelectedIndex = data(1)

            ' The device numbers startup entries from 0 and the controls are numbered from 1. So
            ' "read startup 1" fills the startup_2 controls, the second row on the form.
            data = connection.read_uac5("read startup 1")

            ' The same two-field layout applies to every startup entry: field 0 is the first
            ' command selection and field 1 the second.
            startup_2_cmda.SelectedIndex = data(0)
            startup_2_cmdb.SelectedIndex = data(1)

            ' Device entry 2 fills the third startup row; the offset of one between command index
            ' and control number holds for all eight startup rows.
            data = connection.read_uac5("read startup 2")

            startup_3_cmda.SelectedIndex = data(0)
            startup_3_cmdb.SelectedIndex = data(1)

            ' Entry 3 goes to row 4; the reply is read fully into data before the controls are
            ' touched, so a failed read leaves this row unchanged.
            data = connection.read_uac5("read startup 3")

            startup_4_cmda.SelectedIndex = data(0)
            startup_4_cmdb.SelectedIndex = data(1)

            ' Entry 4 goes to row 5. Because data is replaced on each call, only the fields of
            ' this reply are used here.
            data = connection.read_uac5("read startup 4")

            startup_5_cmda.SelectedIndex = data(0)
            startup_5_cmdb.SelectedIndex = data(1)

            ' Entry 5 goes to row 6, with the same conversion of both fields to list positions.
            data = connection.read_uac5("read startup 5")

            startup_6_cmda.SelectedIndex = data(0)
            startup_6_cmdb.SelectedIndex = data(1)

            ' Entry 6 goes to row 7.
            data = connection.read_uac5("read startup 6")

            startup_7_cmda.SelectedIndex = data(0)
            startup_7_cmdb.SelectedIndex = data(1)

            ' Entry 7 is the last of the eight startup rows this handler reads; there is no
            ' command for an index above 7.
            data = connection.read_uac5("read startup 7")

            startup_8_cmda.SelectedIndex = data(0)
            startup_8_cmdb.SelectedIndex = data(1)


            ''''''' Ethernet

            data = connection.read_uac5("read ethernet ip")

            ' The address reply has four fields, written left to right into ip_a to ip_d, so field
            ' 0 lands in ip_a and field 3 in ip_d. Each field is converted to the control's value
            ' type when assigned.
            ip_a.Value = data(0)
            ip_b.Value = data(1)
            ip_c.Value = data(2)
            ip_d.Value = data(3)

            ' The subnet reply uses the same four-field order as the address reply, so sub_a
            ' receives field 0.
            data = connection.read_uac5("read ethernet subnet")

            ' A subnet field the control cannot hold stops the read here and leaves the gateway,
            ' clock and everything after it unchanged.
            sub_a.Value = data(0)
            sub_b.Value = data(1)
            sub_c.Value = data(2)
            sub_d.Value = data(3)

            ' The gateway reply follows the same four-field layout, with gw_a receiving field 0.
            data = connection.read_uac5("read ethernet gateway")

            ' These are the last network values; the clock section follows and does not depend on
            ' them.
            gw_a.Value = data(0)
            gw_b.Value = data(1)
            gw_c.Value = data(2)
            gw_d.Value = data(3)


            ''''''''''' RTC

            ' Datum
            data = connection.read_uac5("read date")

            ' Day and month are written as they arrive; only the year and weekday fields need an
            ' offset.
            rtc_tag.Value = data(0)
            ' Field 1 is the month, and it is used without any shift, unlike the weekday.
            rtc_monat.Value = data(1)
            rtc_jahr.Value = data(2) + 2000            ' Jahreszahl +2000 (24 statt 2024)
            rtc_wochentag.SelectedIndex = data(3) - 1   ' Wochentag, rtc-baustein hat 1 bis 7 als kodierung, indem wochentag rutscht auf 0 bis 6 (ComboBox)

            ' Tageszeit
            data = connection.read_uac5("read time")

            ' The time reply carries hours, minutes and seconds in fields 0 to 2 with no offset,
            ' unlike the date reply.
            rtc_stunden.Value = data(0)
            rtc_minuten.Value = data(1)
            ' Field 2 is the last field used from the time reply; any further fields are ignored.
            rtc_sekunden.Value = data(2)


            ''''''''' Timetriiger 

            ' Timetrigger 1

            data = connection.read_uac5("read timetrigger 0")

            ' Each timetrigger reply has six fields: the time of day in fields 0 to 2, the two
            ' command selections in fields 3 and 4, and a packed day mask in field 5.
            trigger_1_stunden.Value = data(0)
            trigger_1_minuten.Value = data(1)
            trigger_1_sekunden.Value = data(2)
            ' The command fields become list positions directly, so a device value of 2 selects
            ' the third item. The order of items in the list therefore has to match the device's
            ' numbering.
            trigger_1_cmda.SelectedIndex = data(3)
            trigger_1_cmdb.SelectedIndex = data(4)

            ' kodierung der wochentage
            Dim s() As Boolean = decode_week_mask(data(5))

            ' decode_week_mask returns an array in which index 7 is the active flag and indexes 0
            ' to 6 are Monday to Sunday, as these assignments use it. The active flag is set
            ' first, but the order of the eight assignments does not change the result.
            trigger_1_aktiv.Checked = s(7)
            ' Index 0 is Monday, so the first day flag from the mask maps to the first weekday
            ' checkbox.
            trigger_1_montag.Checked = s(0)
            trigger_1_dienstag.Checked = s(1)
            trigger_1_mittwoch.Checked = s(2)
            trigger_1_donnerstag.Checked = s(3)
            trigger_1_freitag.Checked = s(4)
            trigger_1_samstag.Checked = s(5)
            ' Index 6 is Sunday, the last day flag. The mask array therefore needs at least eight
            ' entries, or this block throws.
            trigger_1_sonntag.Checked = s(6)

            ' Timetrigger 2

            data = connection.read_uac5("read timetrigger 1")

            ' Device trigger 1 fills the trigger_2 controls; in this handler the device index is
            ' one less than the number in the control name.
            trigger_2_stunden.Value = data(0)
            trigger_2_minuten.Value = data(1)
            trigger_2_sekunden.Value = data(2)
            ' As with trigger 1, fields 3 and 4 are the command selections and come after the
            ' three time fields.
            trigger_2_cmda.SelectedIndex = data(3)
            trigger_2_cmdb.SelectedIndex = data(4)

            ' kodierung der wochentage
            s = decode_week_mask(data(5))

            ' s now holds only the flags decoded from trigger 2's field 5; the values from trigger
            ' 1 were already copied to their checkboxes.
            trigger_2_aktiv.Checked = s(7)
            trigger_2_montag.Checked = s(0)
            trigger_2_dienstag.Checked = s(1)
            trigger_2_mittwoch.Checked = s(2)
            trigger_2_donnerstag.Checked = s(3)
            trigger_2_freitag.Checked = s(4)
            trigger_2_samstag.Checked = s(5)
            trigger_2_sonntag.Checked = s(6)

            ' Timetrigger 3

            data = connection.read_uac5("read timetrigger 2")

            ' Trigger index 2 fills the third trigger row, with the same six-field reply.
            trigger_3_stunden.Value = data(0)
            trigger_3_minuten.Value = data(1)
            trigger_3_sekunden.Value = data(2)
            ' Field 3 becomes the first command selection for the third trigger.
            trigger_3_cmda.SelectedIndex = data(3)
            trigger_3_cmdb.SelectedIndex = data(4)

            ' kodierung der wochentage
            s = decode_week_mask(data(5))

            ' Index 7 again carries the active flag, separate from the seven day flags.
            trigger_3_aktiv.Checked = s(7)
            trigger_3_montag.Checked = s(0)
            trigger_3_dienstag.Checked = s(1)
            trigger_3_mittwoch.Checked = s(2)
            trigger_3_donnerstag.Checked = s(3)
            trigger_3_freitag.Checked = s(4)
            trigger_3_samstag.Checked = s(5)
            trigger_3_sonntag.Checked = s(6)

            ' Timetrigger 4

            data = connection.read_uac5("read timetrigger 3")

            ' Trigger index 3 fills the fourth trigger row.
            trigger_4_stunden.Value = data(0)
            trigger_4_minuten.Value = data(1)
            trigger_4_sekunden.Value = data(2)
            ' The two command selections again come from fields 3 and 4.
            trigger_4_cmda.SelectedIndex = data(3)
            trigger_4_cmdb.SelectedIndex = data(4)

            ' kodierung der wochentage
            s = decode_week_mask(data(5))

            ' The freshly decoded mask for the fourth trigger replaces the previous contents of s.
            trigger_4_aktiv.Checked = s(7)
            trigger_4_montag.Checked = s(0)
            trigger_4_dienstag.Checked = s(1)
            trigger_4_mittwoch.Checked = s(2)
            trigger_4_donnerstag.Checked = s(3)
            trigger_4_freitag.Checked = s(4)
            trigger_4_samstag.Checked = s(5)
            trigger_4_sonntag.Checked = s(6)

            ' Timetrigger 5

            data = connection.read_uac5("read timetrigger 4")

            ' Trigger index 4 fills the fifth trigger row.
            trigger_5_stunden.Value = data(0)
            trigger_5_minuten.Value = data(1)
            trigger_5_sekunden.Value = data(2)
            ' Command fields 3 and 4 map to list positions without any offset.
            trigger_5_cmda.SelectedIndex = data(3)
            trigger_5_cmdb.SelectedIndex = data(4)

            ' kodierung der wochentage
            s = decode_week_mask(data(5))

            ' The fifth trigger's active flag comes from index 7 of its own mask.
            trigger_5_aktiv.Checked = s(7)
            trigger_5_montag.Checked = s(0)
            trigger_5_dienstag.Checked = s(1)
            trigger_5_mittwoch.Checked = s(2)
            trigger_5_donnerstag.Checked = s(3)
            trigger_5_freitag.Checked = s(4)
            trigger_5_samstag.Checked = s(5)
            trigger_5_sonntag.Checked = s(6)


            ' Timetrigger 6

            data = connection.read_uac5("read timetrigger 5")

            ' Trigger index 5 fills the sixth trigger row.
            trigger_6_stunden.Value = data(0)
            trigger_6_minuten.Value = data(1)
            trigger_6_sekunden.Value = data(2)
            ' The command selections follow the three time fields, as for every trigger.
            trigger_6_cmda.SelectedIndex = data(3)
            trigger_6_cmdb.SelectedIndex = data(4)

            ' kodierung der wochentage
            s = decode_week_mask(data(5))

            ' The flags of the sixth trigger are written from the mask in field 5 of this reply.
            trigger_6_aktiv.Checked = s(7)
            trigger_6_montag.Checked = s(0)
            trigger_6_dienstag.Checked = s(1)
            trigger_6_mittwoch.Checked = s(2)
            trigger_6_donnerstag.Checked = s(3)
            trigger_6_freitag.Checked = s(4)
            trigger_6_samstag.Checked = s(5)
            trigger_6_sonntag.Checked = s(6)


            ' Timetrigger 7

            data = connection.read_uac5("read timetrigger 6")

            ' Trigger index 6 fills the seventh trigger row.
            trigger_7_stunden.Value = data(0)
            trigger_7_minuten.Value = data(1)
            trigger_7_sekunden.Value = data(2)
            ' Fields 3 and 4 again hold the two command selections.
            trigger_7_cmda.SelectedIndex = data(3)
            trigger_7_cmdb.SelectedIndex = data(4)

            ' kodierung der wochentage
            s = decode_week_mask(data(5))

            ' Monday to Sunday follow at indexes 0 to 6 after the active flag.
            trigger_7_aktiv.Checked = s(7)
            trigger_7_montag.Checked = s(0)
            trigger_7_dienstag.Checked = s(1)
            trigger_7_mittwoch.Checked = s(2)
            trigger_7_donnerstag.Checked = s(3)
            trigger_7_freitag.Checked = s(4)
            trigger_7_samstag.Checked = s(5)
            trigger_7_sonntag.Checked = s(6)


            ' Timetrigger 8

            data = connection.read_uac5("read timetrigger 7")

            ' Trigger index 7 is the last of the eight time triggers; the input masks follow.
            trigger_8_stunden.Value = data(0)
            trigger_8_minuten.Value = data(1)
            trigger_8_sekunden.Value = data(2)
            ' These are the last command selections in the trigger section.
            trigger_8_cmda.SelectedIndex = data(3)
            trigger_8_cmdb.SelectedIndex = data(4)

            ' kodierung der wochentage
            s = decode_week_mask(data(5))

            ' After this block the s array is not used again until the first sequence decodes its
            ' own mask.
            trigger_8_aktiv.Checked = s(7)
            trigger_8_montag.Checked = s(0)
            trigger_8_dienstag.Checked = s(1)
            trigger_8_mittwoch.Checked = s(2)
            trigger_8_donnerstag.Checked = s(3)
            trigger_8_freitag.Checked = s(4)
            trigger_8_samstag.Checked = s(5)
            trigger_8_sonntag.Checked = s(6)


            ''''''''' Inputmass

            ' Inputmask 1

            data = connection.read_uac5("read inputmask 0")

            ' Each inputmask reply has five fields. The first three are masks, each passed to
            ' decode_byte_mask together with the control it belongs to, in the order falling,
            ' rising, shift; the last two are the command selections.
            decode_byte_mask(data(0), inputmask_1_falling)
            decode_byte_mask(data(1), inputmask_1_rising)
            ' Field 2 goes to the shift control; a failure inside decode_byte_mask also ends in
            ' the Catch, because the call is inside the Try.
            decode_byte_mask(data(2), inputmask_1_shift)
            ' Here the command fields come after the three masks, at indexes 3 and 4, one place
            ' earlier than in a timetrigger reply.
            inputmask_1_cmda.SelectedIndex = data(3)
            inputmask_1_cmdb.SelectedIndex = data(4)

            ' Inputmask 2

            data = connection.read_uac5("read inputmask 1")

            ' Device mask index 1 fills the inputmask_2 controls, keeping the offset of one
            ' between command index and control number.
            decode_byte_mask(data(0), inputmask_2_falling)
            decode_byte_mask(data(1), inputmask_2_rising)
            decode_byte_mask(data(2), inputmask_2_shift)
            ' The same field positions apply, so field 3 is again the first command selection.
            inputmask_2_cmda.SelectedIndex = data(3)
            inputmask_2_cmdb.SelectedIndex = data(4)

            ' Inputmask 3

            data = connection.read_uac5("read inputmask 2")

            ' Mask index 2 fills the third mask row.
            decode_byte_mask(data(0), inputmask_3_falling)
            decode_byte_mask(data(1), inputmask_3_rising)
            decode_byte_mask(data(2), inputmask_3_shift)
            ' Command fields 3 and 4 become list positions without any shift.
            inputmask_3_cmda.SelectedIndex = data(3)
            inputmask_3_cmdb.SelectedIndex = data(4)


            ' Inputmask 4

            data = connection.read_uac5("read inputmask 3")

            ' Mask index 3 fills the fourth mask row.
            decode_byte_mask(data(0), inputmask_4_falling)
            decode_byte_mask(data(1), inputmask_4_rising)
            decode_byte_mask(data(2), inputmask_4_shift)
            ' A command value larger than the list allows throws here and stops the read before
            ' the remaining masks.
            inputmask_4_cmda.SelectedIndex = data(3)
            inputmask_4_cmdb.SelectedIndex = data(4)


            ' Inputmask 5

            data = connection.read_uac5("read inputmask 4")

            ' Mask index 4 fills the fifth mask row.
            decode_byte_mask(data(0), inputmask_5_falling)
            decode_byte_mask(data(1), inputmask_5_rising)
            decode_byte_mask(data(2), inputmask_5_shift)
            inputmask_5_cmda.SelectedIndex = data(3)
            inputmask_5_cmdb.SelectedIndex = data(4)


            ' Inputmask 6

            data = connection.read_uac5("read inputmask 5")

            ' Mask index 5 fills the sixth mask row.
            decode_byte_mask(data(0), inputmask_6_falling)
            decode_byte_mask(data(1), inputmask_6_rising)
            decode_byte_mask(data(2), inputmask_6_shift)
            inputmask_6_cmda.SelectedIndex = data(3)
            inputmask_6_cmdb.SelectedIndex = data(4)


            ' Inputmask 7

            data = connection.read_uac5("read inputmask 6")

            ' Mask index 6 fills the seventh mask row.
            decode_byte_mask(data(0), inputmask_7_falling)
            decode_byte_mask(data(1), inputmask_7_rising)
            decode_byte_mask(data(2), inputmask_7_shift)
            inputmask_7_cmda.SelectedIndex = data(3)
            inputmask_7_cmdb.SelectedIndex = data(4)


            ' Inputmask 8

            data = connection.read_uac5("read inputmask 7")

            ' Mask index 7 fills the eighth mask row.
            decode_byte_mask(data(0), inputmask_8_falling)
            decode_byte_mask(data(1), inputmask_8_rising)
            decode_byte_mask(data(2), inputmask_8_shift)
            inputmask_8_cmda.SelectedIndex = data(3)
            inputmask_8_cmdb.SelectedIndex = data(4)

            ' Inputmask 9

            data = connection.read_uac5("read inputmask 8")

            ' Mask index 8 fills the ninth mask row; the command numbers continue past the eight
            ' used for triggers and startup.
            decode_byte_mask(data(0), inputmask_9_falling)
            decode_byte_mask(data(1), inputmask_9_rising)
            decode_byte_mask(data(2), inputmask_9_shift)
            inputmask_9_cmda.SelectedIndex = data(3)
            inputmask_9_cmdb.SelectedIndex = data(4)

            ' Inputmask 10

            data = connection.read_uac5("read inputmask 9")

            ' Mask index 9 fills the tenth mask row. The command text carries the two-digit index,
            ' and the control name carries 10.
            decode_byte_mask(data(0), inputmask_10_falling)
            decode_byte_mask(data(1), inputmask_10_rising)
            decode_byte_mask(data(2), inputmask_10_shift)
            inputmask_10_cmda.SelectedIndex = data(3)
            inputmask_10_cmdb.SelectedIndex = data(4)


            ' Inputmask 11

            data = connection.read_uac5("read inputmask 10")

            ' Mask index 10 fills the eleventh mask row.
            decode_byte_mask(data(0), inputmask_11_falling)
            decode_byte_mask(data(1), inputmask_11_rising)
            decode_byte_mask(data(2), inputmask_11_shift)
            inputmask_11_cmda.SelectedIndex = data(3)
            inputmask_11_cmdb.SelectedIndex = data(4)


            ' Inputmask 12

            data = connection.read_uac5("read inputmask 11")

            ' Mask index 11 fills the twelfth mask row.
            decode_byte_mask(data(0), inputmask_12_falling)
            decode_byte_mask(data(1), inputmask_12_rising)
            decode_byte_mask(data(2), inputmask_12_shift)
            inputmask_12_cmda.SelectedIndex = data(3)
            inputmask_12_cmdb.SelectedIndex = data(4)


            ' Inputmask 13

            data = connection.read_uac5("read inputmask 12")

            ' Mask index 12 fills the thirteenth mask row.
            decode_byte_mask(data(0), inputmask_13_falling)
            decode_byte_mask(data(1), inputmask_13_rising)
            decode_byte_mask(data(2), inputmask_13_shift)
            inputmask_13_cmda.SelectedIndex = data(3)
            inputmask_13_cmdb.SelectedIndex = data(4)


            ' Inputmask 14

            data = connection.read_uac5("read inputmask 13")

            ' Mask index 13 fills the fourteenth mask row.
            decode_byte_mask(data(0), inputmask_14_falling)
            decode_byte_mask(data(1), inputmask_14_rising)
            decode_byte_mask(data(2), inputmask_14_shift)
            inputmask_14_cmda.SelectedIndex = data(3)
            inputmask_14_cmdb.SelectedIndex = data(4)


            ' Inputmask 15

            data = connection.read_uac5("read inputmask 14")

            ' Mask index 14 fills the fifteenth mask row.
            decode_byte_mask(data(0), inputmask_15_falling)
            decode_byte_mask(data(1), inputmask_15_rising)
            decode_byte_mask(data(2), inputmask_15_shift)
            inputmask_15_cmda.SelectedIndex = data(3)
            inputmask_15_cmdb.SelectedIndex = data(4)

            ' Inputmask 16

            data = connection.read_uac5("read inputmask 15")

            ' Mask index 15 is the last of the sixteen input masks; the scripts follow.
            decode_byte_mask(data(0), inputmask_16_falling)
            decode_byte_mask(data(1), inputmask_16_rising)
            decode_byte_mask(data(2), inputmask_16_shift)
            ' These are the last mask command selections read by this handler.
            inputmask_16_cmda.SelectedIndex = data(3)
            inputmask_16_cmdb.SelectedIndex = data(4)


            ''''''''' Scripte 

            ' Script 1

            data = connection.read_uac5("read script 0 0")

            ' Each script step reply holds a time in fields 0 and 1 and the two command selections
            ' in fields 2 and 3. get_minute and get_second both receive field 1 before field 0,
            ' and every script and sequence call in this handler keeps that argument order.
            script_1_step_1_minute.Value = get_minute(data(1), data(0))
            ' The seconds come from the same two fields as the minutes, so both controls depend on
            ' one pair of values from the reply.
            script_1_step_1_sekunde.Value = get_second(data(1), data(0))
            ' The command selections sit at indexes 2 and 3 because a script step's time takes two
            ' fields, where a timetrigger's time takes three.
            script_1_step_1_cmda.SelectedIndex = data(2)
            script_1_step_1_cmdb.SelectedIndex = data(3)


            ' Script commands carry two numbers, the script index first and the step index second,
            ' both counted from 0. So "read script 0 1" fills script_1_step_2.
            data = connection.read_uac5("read script 0 1")

            ' The second step uses the same field layout as the first, with field 1 passed ahead
            ' of field 0.
            script_1_step_2_minute.Value = get_minute(data(1), data(0))
            script_1_step_2_sekunde.Value = get_second(data(1), data(0))
            script_1_step_2_cmda.SelectedIndex = data(2)
            script_1_step_2_cmdb.SelectedIndex = data(3)


            ' Step index 2 fills the third step of the first script.
            data = connection.read_uac5("read script 0 2")

            script_1_step_3_minute.Value = get_minute(data(1), data(0))
            script_1_step_3_sekunde.Value = get_second(data(1), data(0))
            script_1_step_3_cmda.SelectedIndex = data(2)
            script_1_step_3_cmdb.SelectedIndex = data(3)


            ' Step index 3 fills the fourth step.
            data = connection.read_uac5("read script 0 3")

            script_1_step_4_minute.Value = get_minute(data(1), data(0))
            script_1_step_4_sekunde.Value = get_second(data(1), data(0))
            script_1_step_4_cmda.SelectedIndex = data(2)
            script_1_step_4_cmdb.SelectedIndex = data(3)


            ' Step index 4 fills the fifth step.
            data = connection.read_uac5("read script 0 4")

            script_1_step_5_minute.Value = get_minute(data(1), data(0))
            script_1_step_5_sekunde.Value = get_second(data(1), data(0))
            script_1_step_5_cmda.SelectedIndex = data(2)
            script_1_step_5_cmdb.SelectedIndex = data(3)


            ' Step index 5 fills the sixth step.
            data = connection.read_uac5("read script 0 5")

            script_1_step_6_minute.Value = get_minute(data(1), data(0))
            script_1_step_6_sekunde.Value = get_second(data(1), data(0))
            script_1_step_6_cmda.SelectedIndex = data(2)
            script_1_step_6_cmdb.SelectedIndex = data(3)


            ' Step index 6 fills the seventh step.
            data = connection.read_uac5("read script 0 6")

            script_1_step_7_minute.Value = get_minute(data(1), data(0))
            script_1_step_7_sekunde.Value = get_second(data(1), data(0))
            script_1_step_7_cmda.SelectedIndex = data(2)
            script_1_step_7_cmdb.SelectedIndex = data(3)


            ' Step index 7 fills the eighth step.
            data = connection.read_uac5("read script 0 7")

            script_1_step_8_minute.Value = get_minute(data(1), data(0))
            script_1_step_8_sekunde.Value = get_second(data(1), data(0))
            script_1_step_8_cmda.SelectedIndex = data(2)
            script_1_step_8_cmdb.SelectedIndex = data(3)


            ' Step index 8 fills the ninth step.
            data = connection.read_uac5("read script 0 8")

            script_1_step_9_minute.Value = get_minute(data(1), data(0))
            script_1_step_9_sekunde.Value = get_second(data(1), data(0))
            script_1_step_9_cmda.SelectedIndex = data(2)
            script_1_step_9_cmdb.SelectedIndex = data(3)


            ' Step index 9 is the last of the ten steps of the first script.
            data = connection.read_uac5("read script 0 9")

            script_1_step_10_minute.Value = get_minute(data(1), data(0))
            script_1_step_10_sekunde.Value = get_second(data(1), data(0))
            script_1_step_10_cmda.SelectedIndex = data(2)
            ' After this, data is reused for the first step of the next script.
            script_1_step_10_cmdb.SelectedIndex = data(3)


            ' Script 2

            data = connection.read_uac5("read script 1 0")

            ' The second script uses device script index 1, and its ten steps run from step index
            ' 0 to 9 like the first.
            script_2_step_1_minute.Value = get_minute(data(1), data(0))
            script_2_step_1_sekunde.Value = get_second(data(1), data(0))
            script_2_step_1_cmda.SelectedIndex = data(2)
            script_2_step_1_cmdb.SelectedIndex = data(3)

            ' Step index 1 of script 1 fills script_2_step_2, following the same two offsets.
            data = connection.read_uac5("read script 1 1")

            script_2_step_2_minute.Value = get_minute(data(1), data(0))
            script_2_step_2_sekunde.Value = get_second(data(1), data(0))
            script_2_step_2_cmda.SelectedIndex = data(2)
            script_2_step_2_cmdb.SelectedIndex = data(3)

            ' Third step of the second script.
            data = connection.read_uac5("read script 1 2")

            script_2_step_3_minute.Value = get_minute(data(1), data(0))
            script_2_step_3_sekunde.Value = get_second(data(1), data(0))
            script_2_step_3_cmda.SelectedIndex = data(2)
            script_2_step_3_cmdb.SelectedIndex = data(3)

            ' Fourth step of the second script.
            data = connection.read_uac5("read script 1 3")

            script_2_step_4_minute.Value = get_minute(data(1), data(0))
            script_2_step_4_sekunde.Value = get_second(data(1), data(0))
            script_2_step_4_cmda.SelectedIndex = data(2)
            script_2_step_4_cmdb.SelectedIndex = data(3)

            ' Fifth step of the second script.
            data = connection.read_uac5("read script 1 4")

            script_2_step_5_minute.Value = get_minute(data(1), data(0))
            script_2_step_5_sekunde.Value = get_second(data(1), data(0))
            script_2_step_5_cmda.SelectedIndex = data(2)
            script_2_step_5_cmdb.SelectedIndex = data(3)

            ' Sixth step of the second script.
            data = connection.read_uac5("read script 1 5")

            script_2_step_6_minute.Value = get_minute(data(1), data(0))
            script_2_step_6_sekunde.Value = get_second(data(1), data(0))
            script_2_step_6_cmda.SelectedIndex = data(2)
            script_2_step_6_cmdb.SelectedIndex = data(3)

            ' Seventh step of the second script.
            data = connection.read_uac5("read script 1 6")

            script_2_step_7_minute.Value = get_minute(data(1), data(0))
            script_2_step_7_sekunde.Value = get_second(data(1), data(0))
            script_2_step_7_cmda.SelectedIndex = data(2)
            script_2_step_7_cmdb.SelectedIndex = data(3)

            ' Eighth step of the second script.
            data = connection.read_uac5("read script 1 7")

            script_2_step_8_minute.Value = get_minute(data(1), data(0))
            script_2_step_8_sekunde.Value = get_second(data(1), data(0))
            script_2_step_8_cmda.SelectedIndex = data(2)
            script_2_step_8_cmdb.SelectedIndex = data(3)

            ' Ninth step of the second script.
            data = connection.read_uac5("read script 1 8")

            script_2_step_9_minute.Value = get_minute(data(1), data(0))
            script_2_step_9_sekunde.Value = get_second(data(1), data(0))
            script_2_step_9_cmda.SelectedIndex = data(2)
            script_2_step_9_cmdb.SelectedIndex = data(3)

            ' Tenth and last step of the second script.
            data = connection.read_uac5("read script 1 9")

            script_2_step_10_minute.Value = get_minute(data(1), data(0))
            script_2_step_10_sekunde.Value = get_second(data(1), data(0))
            script_2_step_10_cmda.SelectedIndex = data(2)
            script_2_step_10_cmdb.SelectedIndex = data(3)

            ' Script 3

            data = connection.read_uac5("read script 2 0")

            ' The third script uses device script index 2; the time again comes from fields 1 and
            ' 0 in that order.
            script_3_step_1_minute.Value = get_minute(data(1), data(0))
            script_3_step_1_sekunde.Value = get_second(data(1), data(0))
            script_3_step_1_cmda.SelectedIndex = data(2)
            script_3_step_1_cmdb.SelectedIndex = data(3)

            ' Second step of the third script.
            data = connection.read_uac5("read script 2 1")

            script_3_step_2_minute.Value = get_minute(data(1), data(0))
            script_3_step_2_sekunde.Value = get_second(data(1), data(0))
            script_3_step_2_cmda.SelectedIndex = data(2)
            script_3_step_2_cmdb.SelectedIndex = data(3)


            ' Third step of the third script.
            data = connection.read_uac5("read script 2 2")

            script_3_step_3_minute.Value = get_minute(data(1), data(0))
            script_3_step_3_sekunde.Value = get_second(data(1), data(0))
            script_3_step_3_cmda.SelectedIndex = data(2)
            script_3_step_3_cmdb.SelectedIndex = data(3)

            ' Fourth step of the third script.
            data = connection.read_uac5("read script 2 3")

            script_3_step_4_minute.Value = get_minute(data(1), data(0))
            script_3_step_4_sekunde.Value = get_second(data(1), data(0))
            script_3_step_4_cmda.SelectedIndex = data(2)
            script_3_step_4_cmdb.SelectedIndex = data(3)


            ' Fifth step of the third script.
            data = connection.read_uac5("read script 2 4")

            script_3_step_5_minute.Value = get_minute(data(1), data(0))
            script_3_step_5_sekunde.Value = get_second(data(1), data(0))
            script_3_step_5_cmda.SelectedIndex = data(2)
            script_3_step_5_cmdb.SelectedIndex = data(3)

            ' Sixth step of the third script.
            data = connection.read_uac5("read script 2 5")

            script_3_step_6_minute.Value = get_minute(data(1), data(0))
            script_3_step_6_sekunde.Value = get_second(data(1), data(0))
            script_3_step_6_cmda.SelectedIndex = data(2)
            script_3_step_6_cmdb.SelectedIndex = data(3)

            ' Seventh step of the third script.
            data = connection.read_uac5("read script 2 6")

            script_3_step_7_minute.Value = get_minute(data(1), data(0))
            script_3_step_7_sekunde.Value = get_second(data(1), data(0))
            script_3_step_7_cmda.SelectedIndex = data(2)
            script_3_step_7_cmdb.SelectedIndex = data(3)


            ' Eighth step of the third script.
            data = connection.read_uac5("read script 2 7")

            script_3_step_8_minute.Value = get_minute(data(1), data(0))
            script_3_step_8_sekunde.Value = get_second(data(1), data(0))
            script_3_step_8_cmda.SelectedIndex = data(2)
            script_3_step_8_cmdb.SelectedIndex = data(3)


            ' Ninth step of the third script.
            data = connection.read_uac5("read script 2 8")

            script_3_step_9_minute.Value = get_minute(data(1), data(0))
            script_3_step_9_sekunde.Value = get_second(data(1), data(0))
            script_3_step_9_cmda.SelectedIndex = data(2)
            script_3_step_9_cmdb.SelectedIndex = data(3)


            ' Tenth step of the third script, after which script index 3 begins.
            data = connection.read_uac5("read script 2 9")

            script_3_step_10_minute.Value = get_minute(data(1), data(0))
            script_3_step_10_sekunde.Value = get_second(data(1), data(0))
            script_3_step_10_cmda.SelectedIndex = data(2)
            script_3_step_10_cmdb.SelectedIndex = data(3)

            ' Script 4

            data = connection.read_uac5("read script 3 0")

            ' The fourth script uses device script index 3.
            script_4_step_1_minute.Value = get_minute(data(1), data(0))
            script_4_step_1_sekunde.Value = get_second(data(1), data(0))
            script_4_step_1_cmda.SelectedIndex = data(2)
            script_4_step_1_cmdb.SelectedIndex = data(3)

            ' Second step of the fourth script.
            data = connection.read_uac5("read script 3 1")

            script_4_step_2_minute.Value = get_minute(data(1), data(0))
            script_4_step_2_sekunde.Value = get_second(data(1), data(0))
            script_4_step_2_cmda.SelectedIndex = data(2)
            script_4_step_2_cmdb.SelectedIndex = data(3)


            ' Third step of the fourth script.
            data = connection.read_uac5("read script 3 2")

            script_4_step_3_minute.Value = get_minute(data(1), data(0))
            script_4_step_3_sekunde.Value = get_second(data(1), data(0))
            script_4_step_3_cmda.SelectedIndex = data(2)
            script_4_step_3_cmdb.SelectedIndex = data(3)


            ' Fourth step of the fourth script.
            data = connection.read_uac5("read script 3 3")

            script_4_step_4_minute.Value = get_minute(data(1), data(0))
            script_4_step_4_sekunde.Value = get_second(data(1), data(0))
            script_4_step_4_cmda.SelectedIndex = data(2)
            script_4_step_4_cmdb.SelectedIndex = data(3)


            ' Fifth step of the fourth script.
            data = connection.read_uac5("read script 3 4")

            script_4_step_5_minute.Value = get_minute(data(1), data(0))
            script_4_step_5_sekunde.Value = get_second(data(1), data(0))
            script_4_step_5_cmda.SelectedIndex = data(2)
            script_4_step_5_cmdb.SelectedIndex = data(3)


            ' Sixth step of the fourth script.
            data = connection.read_uac5("read script 3 5")

            script_4_step_6_minute.Value = get_minute(data(1), data(0))
            script_4_step_6_sekunde.Value = get_second(data(1), data(0))
            script_4_step_6_cmda.SelectedIndex = data(2)
            script_4_step_6_cmdb.SelectedIndex = data(3)


            ' Seventh step of the fourth script.
            data = connection.read_uac5("read script 3 6")

            script_4_step_7_minute.Value = get_minute(data(1), data(0))
            script_4_step_7_sekunde.Value = get_second(data(1), data(0))
            script_4_step_7_cmda.SelectedIndex = data(2)
            script_4_step_7_cmdb.SelectedIndex = data(3)


            ' Eighth step of the fourth script.
            data = connection.read_uac5("read script 3 7")

            script_4_step_8_minute.Value = get_minute(data(1), data(0))
            script_4_step_8_sekunde.Value = get_second(data(1), data(0))
            script_4_step_8_cmda.SelectedIndex = data(2)
            script_4_step_8_cmdb.SelectedIndex = data(3)

            ' Ninth step of the fourth script.
            data = connection.read_uac5("read script 3 8")

            script_4_step_9_minute.Value = get_minute(data(1), data(0))
            script_4_step_9_sekunde.Value = get_second(data(1), data(0))
            script_4_step_9_cmda.SelectedIndex = data(2)
            script_4_step_9_cmdb.SelectedIndex = data(3)


            ' Tenth step of the fourth script.
            data = connection.read_uac5("read script 3 9")

            script_4_step_10_minute.Value = get_minute(data(1), data(0))
            script_4_step_10_sekunde.Value = get_second(data(1), data(0))
            script_4_step_10_cmda.SelectedIndex = data(2)
            script_4_step_10_cmdb.SelectedIndex = data(3)

            ' Script 5

            data = connection.read_uac5("read script 4 0")

            ' The fifth script uses device script index 4.
            script_5_step_1_minute.Value = get_minute(data(1), data(0))
            script_5_step_1_sekunde.Value = get_second(data(1), data(0))
            script_5_step_1_cmda.SelectedIndex = data(2)
            script_5_step_1_cmdb.SelectedIndex = data(3)

            ' Second step of the fifth script.
            data = connection.read_uac5("read script 4 1")

            script_5_step_2_minute.Value = get_minute(data(1), data(0))
            script_5_step_2_sekunde.Value = get_second(data(1), data(0))
            script_5_step_2_cmda.SelectedIndex = data(2)
            script_5_step_2_cmdb.SelectedIndex = data(3)


            ' Third step of the fifth script.
            data = connection.read_uac5("read script 4 2")

            script_5_step_3_minute.Value = get_minute(data(1), data(0))
            script_5_step_3_sekunde.Value = get_second(data(1), data(0))
            script_5_step_3_cmda.SelectedIndex = data(2)
            script_5_step_3_cmdb.SelectedIndex = data(3)


            ' Fourth step of the fifth script.
            data = connection.read_uac5("read script 4 3")

            script_5_step_4_minute.Value = get_minute(data(1), data(0))
            script_5_step_4_sekunde.Value = get_second(data(1), data(0))
            script_5_step_4_cmda.SelectedIndex = data(2)
            script_5_step_4_cmdb.SelectedIndex = data(3)


            ' Fifth step of the fifth script.
            data = connection.read_uac5("read script 4 4")

            script_5_step_5_minute.Value = get_minute(data(1), data(0))
            script_5_step_5_sekunde.Value = get_second(data(1), data(0))
            script_5_step_5_cmda.SelectedIndex = data(2)
            script_5_step_5_cmdb.SelectedIndex = data(3)


            ' Sixth step of the fifth script.
            data = connection.read_uac5("read script 4 5")

            script_5_step_6_minute.Value = get_minute(data(1), data(0))
            script_5_step_6_sekunde.Value = get_second(data(1), data(0))
            script_5_step_6_cmda.SelectedIndex = data(2)
            script_5_step_6_cmdb.SelectedIndex = data(3)


            ' Seventh step of the fifth script.
            data = connection.read_uac5("read script 4 6")

            script_5_step_7_minute.Value = get_minute(data(1), data(0))
            script_5_step_7_sekunde.Value = get_second(data(1), data(0))
            script_5_step_7_cmda.SelectedIndex = data(2)
            script_5_step_7_cmdb.SelectedIndex = data(3)


            ' Eighth step of the fifth script.
            data = connection.read_uac5("read script 4 7")

            script_5_step_8_minute.Value = get_minute(data(1), data(0))
            script_5_step_8_sekunde.Value = get_second(data(1), data(0))
            script_5_step_8_cmda.SelectedIndex = data(2)
            script_5_step_8_cmdb.SelectedIndex = data(3)

            ' Ninth step of the fifth script.
            data = connection.read_uac5("read script 4 8")

            script_5_step_9_minute.Value = get_minute(data(1), data(0))
            script_5_step_9_sekunde.Value = get_second(data(1), data(0))
            script_5_step_9_cmda.SelectedIndex = data(2)
            script_5_step_9_cmdb.SelectedIndex = data(3)


            ' Tenth step of the fifth script.
            data = connection.read_uac5("read script 4 9")

            script_5_step_10_minute.Value = get_minute(data(1), data(0))
            script_5_step_10_sekunde.Value = get_second(data(1), data(0))
            script_5_step_10_cmda.SelectedIndex = data(2)
            script_5_step_10_cmdb.SelectedIndex = data(3)


            ' Script 6

            data = connection.read_uac5("read script 5 0")

            ' The sixth script uses device script index 5.
            script_6_step_1_minute.Value = get_minute(data(1), data(0))
            script_6_step_1_sekunde.Value = get_second(data(1), data(0))
            script_6_step_1_cmda.SelectedIndex = data(2)
            script_6_step_1_cmdb.SelectedIndex = data(3)

            ' Second step of the sixth script.
            data = connection.read_uac5("read script 5 1")

            script_6_step_2_minute.Value = get_minute(data(1), data(0))
            script_6_step_2_sekunde.Value = get_second(data(1), data(0))
            script_6_step_2_cmda.SelectedIndex = data(2)
            script_6_step_2_cmdb.SelectedIndex = data(3)


            ' Third step of the sixth script.
            data = connection.read_uac5("read script 5 2")

            script_6_step_3_minute.Value = get_minute(data(1), data(0))
            script_6_step_3_sekunde.Value = get_second(data(1), data(0))
            script_6_step_3_cmda.SelectedIndex = data(2)
            script_6_step_3_cmdb.SelectedIndex = data(3)


            ' Fourth step of the sixth script.
            data = connection.read_uac5("read script 5 3")

            script_6_step_4_minute.Value = get_minute(data(1), data(0))
            script_6_step_4_sekunde.Value = get_second(data(1), data(0))
            script_6_step_4_cmda.SelectedIndex = data(2)
            script_6_step_4_cmdb.SelectedIndex = data(3)


            ' Fifth step of the sixth script.
            data = connection.read_uac5("read script 5 4")

            script_6_step_5_minute.Value = get_minute(data(1), data(0))
            script_6_step_5_sekunde.Value = get_second(data(1), data(0))
            script_6_step_5_cmda.SelectedIndex = data(2)
            script_6_step_5_cmdb.SelectedIndex = data(3)


            ' Sixth step of the sixth script.
            data = connection.read_uac5("read script 5 5")

            script_6_step_6_minute.Value = get_minute(data(1), data(0))
            script_6_step_6_sekunde.Value = get_second(data(1), data(0))
            script_6_step_6_cmda.SelectedIndex = data(2)
            script_6_step_6_cmdb.SelectedIndex = data(3)


            ' Seventh step of the sixth script.
            data = connection.read_uac5("read script 5 6")

            script_6_step_7_minute.Value = get_minute(data(1), data(0))
            script_6_step_7_sekunde.Value = get_second(data(1), data(0))
            script_6_step_7_cmda.SelectedIndex = data(2)
            script_6_step_7_cmdb.SelectedIndex = data(3)


            ' Eighth step of the sixth script.
            data = connection.read_uac5("read script 5 7")

            script_6_step_8_minute.Value = get_minute(data(1), data(0))
            script_6_step_8_sekunde.Value = get_second(data(1), data(0))
            script_6_step_8_cmda.SelectedIndex = data(2)
            script_6_step_8_cmdb.SelectedIndex = data(3)

            ' Ninth step of the sixth script.
            data = connection.read_uac5("read script 5 8")

            script_6_step_9_minute.Value = get_minute(data(1), data(0))
            script_6_step_9_sekunde.Value = get_second(data(1), data(0))
            script_6_step_9_cmda.SelectedIndex = data(2)
            script_6_step_9_cmdb.SelectedIndex = data(3)


            ' Tenth step of the sixth script.
            data = connection.read_uac5("read script 5 9")

            script_6_step_10_minute.Value = get_minute(data(1), data(0))
            script_6_step_10_sekunde.Value = get_second(data(1), data(0))
            script_6_step_10_cmda.SelectedIndex = data(2)
            script_6_step_10_cmdb.SelectedIndex = data(3)


            ' Script 7

            data = connection.read_uac5("read script 6 0")

            ' The seventh script uses device script index 6.
            script_7_step_1_minute.Value = get_minute(data(1), data(0))
            script_7_step_1_sekunde.Value = get_second(data(1), data(0))
            script_7_step_1_cmda.SelectedIndex = data(2)
            script_7_step_1_cmdb.SelectedIndex = data(3)

            ' Second step of the seventh script.
            data = connection.read_uac5("read script 6 1")

            script_7_step_2_minute.Value = get_minute(data(1), data(0))
            script_7_step_2_sekunde.Value = get_second(data(1), data(0))
            script_7_step_2_cmda.SelectedIndex = data(2)
            script_7_step_2_cmdb.SelectedIndex = data(3)


            ' Third step of the seventh script.
            data = connection.read_uac5("read script 6 2")

            script_7_step_3_minute.Value = get_minute(data(1), data(0))
            script_7_step_3_sekunde.Value = get_second(data(1), data(0))
            script_7_step_3_cmda.SelectedIndex = data(2)
            script_7_step_3_cmdb.SelectedIndex = data(3)


            ' Fourth step of the seventh script.
            data = connection.read_uac5("read script 6 3")

            script_7_step_4_minute.Value = get_minute(data(1), data(0))
            script_7_step_4_sekunde.Value = get_second(data(1), data(0))
            script_7_step_4_cmda.SelectedIndex = data(2)
            script_7_step_4_cmdb.SelectedIndex = data(3)


            ' Fifth step of the seventh script.
            data = connection.read_uac5("read script 6 4")

            script_7_step_5_minute.Value = get_minute(data(1), data(0))
            script_7_step_5_sekunde.Value = get_second(data(1), data(0))
            script_7_step_5_cmda.SelectedIndex = data(2)
            script_7_step_5_cmdb.SelectedIndex = data(3)


            ' Sixth step of the seventh script.
            data = connection.read_uac5("read script 6 5")

            script_7_step_6_minute.Value = get_minute(data(1), data(0))
            script_7_step_6_sekunde.Value = get_second(data(1), data(0))
            script_7_step_6_cmda.SelectedIndex = data(2)
            script_7_step_6_cmdb.SelectedIndex = data(3)


            ' Seventh step of the seventh script.
            data = connection.read_uac5("read script 6 6")

            script_7_step_7_minute.Value = get_minute(data(1), data(0))
            script_7_step_7_sekunde.Value = get_second(data(1), data(0))
            script_7_step_7_cmda.SelectedIndex = data(2)
            script_7_step_7_cmdb.SelectedIndex = data(3)


            ' Eighth step of the seventh script.
            data = connection.read_uac5("read script 6 7")

            script_7_step_8_minute.Value = get_minute(data(1), data(0))
            script_7_step_8_sekunde.Value = get_second(data(1), data(0))
            script_7_step_8_cmda.SelectedIndex = data(2)
            script_7_step_8_cmdb.SelectedIndex = data(3)

            ' Ninth step of the seventh script.
            data = connection.read_uac5("read script 6 8")

            script_7_step_9_minute.Value = get_minute(data(1), data(0))
            script_7_step_9_sekunde.Value = get_second(data(1), data(0))
            script_7_step_9_cmda.SelectedIndex = data(2)
            script_7_step_9_cmdb.SelectedIndex = data(3)


            ' Tenth step of the seventh script.
            data = connection.read_uac5("read script 6 9")

            script_7_step_10_minute.Value = get_minute(data(1), data(0))
            script_7_step_10_sekunde.Value = get_second(data(1), data(0))
            script_7_step_10_cmda.SelectedIndex = data(2)
            script_7_step_10_cmdb.SelectedIndex = data(3)


            ' Script 8

            data = connection.read_uac5("read script 7 0")

            ' The eighth script uses device script index 7, the last script read; eight scripts of
            ' ten steps make eighty step reads in total.
            script_8_step_1_minute.Value = get_minute(data(1), data(0))
            script_8_step_1_sekunde.Value = get_second(data(1), data(0))
            script_8_step_1_cmda.SelectedIndex = data(2)
            script_8_step_1_cmdb.SelectedIndex = data(3)

            ' Second step of the eighth script.
            data = connection.read_uac5("read script 7 1")

            script_8_step_2_minute.Value = get_minute(data(1), data(0))
            script_8_step_2_sekunde.Value = get_second(data(1), data(0))
            script_8_step_2_cmda.SelectedIndex = data(2)
            script_8_step_2_cmdb.SelectedIndex = data(3)


            ' Third step of the eighth script.
            data = connection.read_uac5("read script 7 2")

            script_8_step_3_minute.Value = get_minute(data(1), data(0))
            script_8_step_3_sekunde.Value = get_second(data(1), data(0))
            script_8_step_3_cmda.SelectedIndex = data(2)
            script_8_step_3_cmdb.SelectedIndex = data(3)


            ' Fourth step of the eighth script.
            data = connection.read_uac5("read script 7 3")

            script_8_step_4_minute.Value = get_minute(data(1), data(0))
            script_8_step_4_sekunde.Value = get_second(data(1), data(0))
            script_8_step_4_cmda.SelectedIndex = data(2)
            script_8_step_4_cmdb.SelectedIndex = data(3)


            ' Fifth step of the eighth script.
            data = connection.read_uac5("read script 7 4")

            script_8_step_5_minute.Value = get_minute(data(1), data(0))
            script_8_step_5_sekunde.Value = get_second(data(1), data(0))
            script_8_step_5_cmda.SelectedIndex = data(2)
            script_8_step_5_cmdb.SelectedIndex = data(3)


            ' Sixth step of the eighth script.
            data = connection.read_uac5("read script 7 5")

            script_8_step_6_minute.Value = get_minute(data(1), data(0))
            script_8_step_6_sekunde.Value = get_second(data(1), data(0))
            script_8_step_6_cmda.SelectedIndex = data(2)
            script_8_step_6_cmdb.SelectedIndex = data(3)


            ' Seventh step of the eighth script.
            data = connection.read_uac5("read script 7 6")

            script_8_step_7_minute.Value = get_minute(data(1), data(0))
            script_8_step_7_sekunde.Value = get_second(data(1), data(0))
            script_8_step_7_cmda.SelectedIndex = data(2)
            script_8_step_7_cmdb.SelectedIndex = data(3)


            ' Eighth step of the eighth script.
            data = connection.read_uac5("read script 7 7")

            script_8_step_8_minute.Value = get_minute(data(1), data(0))
            script_8_step_8_sekunde.Value = get_second(data(1), data(0))
            script_8_step_8_cmda.SelectedIndex = data(2)
            script_8_step_8_cmdb.SelectedIndex = data(3)

            ' Ninth step of the eighth script.
            data = connection.read_uac5("read script 7 8")

            script_8_step_9_minute.Value = get_minute(data(1), data(0))
            script_8_step_9_sekunde.Value = get_second(data(1), data(0))
            script_8_step_9_cmda.SelectedIndex = data(2)
            script_8_step_9_cmdb.SelectedIndex = data(3)


            ' Step index 9 of script index 7 is the last script read; the sequences follow.
            data = connection.read_uac5("read script 7 9")

            script_8_step_10_minute.Value = get_minute(data(1), data(0))
            script_8_step_10_sekunde.Value = get_second(data(1), data(0))
            script_8_step_10_cmda.SelectedIndex = data(2)
            ' This is the last script command selection written before the sequence section.
            script_8_step_10_cmdb.SelectedIndex = data(3)

            ' Sequence 1

            data = connection.read_uac5("read sequence 0 start")

            ' Each sequence is read with four separate commands: start, stop, interval and
            ' command. The start reply gives the hour and minute in fields 0 and 1, and field 2 is
            ' not used by this handler.
            sequence_1_start_stunde.Value = data(0)
            sequence_1_start_minute.Value = data(1)
            ' The sequence day flags come from the fourth reply field, not the third, in the same
            ' order as the timetrigger flags: index 0 is Monday through index 6 Sunday, and index
            ' 7 is the active flag.
            s = decode_week_mask(data(3))

            ' The flags decoded from field 3 of the start reply set the sequence's active checkbox
            ' and its day checkboxes.
            sequence_1_aktiv.Checked = s(7)
            sequence_1_montag.Checked = s(0)
            sequence_1_dienstag.Checked = s(1)
            sequence_1_mittwoch.Checked = s(2)
            sequence_1_donnerstag.Checked = s(3)
            sequence_1_freitag.Checked = s(4)
            sequence_1_samstag.Checked = s(5)
            sequence_1_sonntag.Checked = s(6)


            ' The stop reply carries only the end hour and minute, in fields 0 and 1.
            data = connection.read_uac5("read sequence 0 stop")

            sequence_1_end_stunde.Value = data(0)
            sequence_1_end_minute.Value = data(1)


            ' The interval command uses the spelling intervall, and the command text is sent
            ' exactly as written.
            data = connection.read_uac5("read sequence 0 intervall")

            ' The interval is split into hours, minutes and seconds by get_hour, get_minute and
            ' get_second, all from the same two fields passed as field 1, then field 0. Only the
            ' sequences read an hour part this way; the script steps read minutes and seconds
            ' alone.
            sequence_1_intervall_stunde.Value = get_hour(data(1), data(0))
            sequence_1_intervall_minute.Value = get_minute(data(1), data(0))
            sequence_1_intervall_sekunde.Value = get_second(data(1), data(0))


            ' The command reply for a sequence carries only the two selections.
            data = connection.read_uac5("read sequence 0 command")

            ' Here the selections sit at fields 0 and 1, not after time fields as in triggers,
            ' masks and scripts.
            sequence_1_cmda.SelectedIndex = data(0)
            sequence_1_cmdb.SelectedIndex = data(1)


            ' Sequence 2


            data = connection.read_uac5("read sequence 1 start")

            ' Sequence index 1 fills the sequence_2 controls, with the same four-command pattern
            ' as the first sequence.
            sequence_2_start_stunde.Value = data(0)
            sequence_2_start_minute.Value = data(1)
            ' As for the first sequence, the day mask comes from field 3 and field 2 is skipped.
            s = decode_week_mask(data(3))

            ' Same day order as sequence 1: index 0 is Monday and index 6 is Sunday.
            sequence_2_aktiv.Checked = s(7)
            sequence_2_montag.Checked = s(0)
            sequence_2_dienstag.Checked = s(1)
            sequence_2_mittwoch.Checked = s(2)
            sequence_2_donnerstag.Checked = s(3)
            sequence_2_freitag.Checked = s(4)
            sequence_2_samstag.Checked = s(5)
            sequence_2_sonntag.Checked = s(6)


            ' End time of the second sequence, from fields 0 and 1 of the stop reply.
            data = connection.read_uac5("read sequence 1 stop")

            sequence_2_end_stunde.Value = data(0)
            sequence_2_end_minute.Value = data(1)


            ' The second sequence's interval, split into three controls from two reply fields.
            data = connection.read_uac5("read sequence 1 intervall")

            sequence_2_intervall_stunde.Value = get_hour(data(1), data(0))
            sequence_2_intervall_minute.Value = get_minute(data(1), data(0))
            sequence_2_intervall_sekunde.Value = get_second(data(1), data(0))


            ' Command selections of the second sequence.
            data = connection.read_uac5("read sequence 1 command")

            sequence_2_cmda.SelectedIndex = data(0)
            sequence_2_cmdb.SelectedIndex = data(1)

            ' Sequence 3


            data = connection.read_uac5("read sequence 2 start")

            ' Sequence index 2 fills the third sequence row.
            sequence_3_start_stunde.Value = data(0)
            sequence_3_start_minute.Value = data(1)
            ' The third sequence's day mask is again decoded from field 3.
            s = decode_week_mask(data(3))

            ' Same day order as sequence 1: index 0 is Monday and index 6 is Sunday.
            sequence_3_aktiv.Checked = s(7)
            sequence_3_montag.Checked = s(0)
            sequence_3_dienstag.Checked = s(1)
            sequence_3_mittwoch.Checked = s(2)
            sequence_3_donnerstag.Checked = s(3)
            sequence_3_freitag.Checked = s(4)
            sequence_3_samstag.Checked = s(5)
            sequence_3_sonntag.Checked = s(6)


            ' End time of the third sequence.
            data = connection.read_uac5("read sequence 2 stop")

            sequence_3_end_stunde.Value = data(0)
            sequence_3_end_minute.Value = data(1)


            ' Interval of the third sequence.
            data = connection.read_uac5("read sequence 2 intervall")

            sequence_3_intervall_stunde.Value = get_hour(data(1), data(0))
            sequence_3_intervall_minute.Value = get_minute(data(1), data(0))
            sequence_3_intervall_sekunde.Value = get_second(data(1), data(0))


            ' Command selections of the third sequence.
            data = connection.read_uac5("read sequence 2 command")

            sequence_3_cmda.SelectedIndex = data(0)
            sequence_3_cmdb.SelectedIndex = data(1)

            ' Sequence 4


            data = connection.read_uac5("read sequence 3 start")

            ' Sequence index 3 fills the fourth sequence row.
            sequence_4_start_stunde.Value = data(0)
            sequence_4_start_minute.Value = data(1)
            s = decode_week_mask(data(3))

            ' Same day order as sequence 1: index 0 is Monday and index 6 is Sunday.
            sequence_4_aktiv.Checked = s(7)
            sequence_4_montag.Checked = s(0)
            sequence_4_dienstag.Checked = s(1)
            sequence_4_mittwoch.Checked = s(2)
            sequence_4_donnerstag.Checked = s(3)
            sequence_4_freitag.Checked = s(4)
            sequence_4_samstag.Checked = s(5)
            sequence_4_sonntag.Checked = s(6)


            ' End time of the fourth sequence.
            data = connection.read_uac5("read sequence 3 stop")

            sequence_4_end_stunde.Value = data(0)
            sequence_4_end_minute.Value = data(1)


            ' Interval of the fourth sequence.
            data = connection.read_uac5("read sequence 3 intervall")

            sequence_4_intervall_stunde.Value = get_hour(data(1), data(0))
            sequence_4_intervall_minute.Value = get_minute(data(1), data(0))
            sequence_4_intervall_sekunde.Value = get_second(data(1), data(0))


            ' Command selections of the fourth sequence.
            data = connection.read_uac5("read sequence 3 command")

            sequence_4_cmda.SelectedIndex = data(0)
            sequence_4_cmdb.SelectedIndex = data(1)

            ' Sequence 5


            data = connection.read_uac5("read sequence 4 start")

            ' Sequence index 4 fills the fifth sequence row.
            sequence_5_start_stunde.Value = data(0)
            sequence_5_start_minute.Value = data(1)
            s = decode_week_mask(data(3))

            ' Same day order as sequence 1: index 0 is Monday and index 6 is Sunday.
            sequence_5_aktiv.Checked = s(7)
            sequence_5_montag.Checked = s(0)
            sequence_5_dienstag.Checked = s(1)
            sequence_5_mittwoch.Checked = s(2)
            sequence_5_donnerstag.Checked = s(3)
            sequence_5_freitag.Checked = s(4)
            sequence_5_samstag.Checked = s(5)
            sequence_5_sonntag.Checked = s(6)


            ' End time of the fifth sequence.
            data = connection.read_uac5("read sequence 4 stop")

            sequence_5_end_stunde.Value = data(0)
            sequence_5_end_minute.Value = data(1)


            ' Interval of the fifth sequence.
            data = connection.read_uac5("read sequence 4 intervall")

            sequence_5_intervall_stunde.Value = get_hour(data(1), data(0))
            sequence_5_intervall_minute.Value = get_minute(data(1), data(0))
            sequence_5_intervall_sekunde.Value = get_second(data(1), data(0))


            ' Command selections of the fifth sequence.
            data = connection.read_uac5("read sequence 4 command")

            sequence_5_cmda.SelectedIndex = data(0)
            sequence_5_cmdb.SelectedIndex = data(1)

            ' Sequence 6


            data = connection.read_uac5("read sequence 5 start")

            ' Sequence index 5 fills the sixth sequence row.
            sequence_6_start_stunde.Value = data(0)
            sequence_6_start_minute.Value = data(1)
            s = decode_week_mask(data(3))

            ' Same day order as sequence 1: index 0 is Monday and index 6 is Sunday.
            sequence_6_aktiv.Checked = s(7)
            sequence_6_montag.Checked = s(0)
            sequence_6_dienstag.Checked = s(1)
            sequence_6_mittwoch.Checked = s(2)
            sequence_6_donnerstag.Checked = s(3)
            sequence_6_freitag.Checked = s(4)
            sequence_6_samstag.Checked = s(5)
            sequence_6_sonntag.Checked = s(6)


            ' End time of the sixth sequence.
            data = connection.read_uac5("read sequence 5 stop")

            sequence_6_end_stunde.Value = data(0)
            sequence_6_end_minute.Value = data(1)


            ' Interval of the sixth sequence.
            data = connection.read_uac5("read sequence 5 intervall")

            sequence_6_intervall_stunde.Value = get_hour(data(1), data(0))
            sequence_6_intervall_minute.Value = get_minute(data(1), data(0))
            sequence_6_intervall_sekunde.Value = get_second(data(1), data(0))


            ' Command selections of the sixth sequence.
            data = connection.read_uac5("read sequence 5 command")

            sequence_6_cmda.SelectedIndex = data(0)
            sequence_6_cmdb.SelectedIndex = data(1)


            ' Sequence 7


            data = connection.read_uac5("read sequence 6 start")

            ' Sequence index 6 fills the seventh sequence row.
            sequence_7_start_stunde.Value = data(0)
            sequence_7_start_minute.Value = data(1)
            s = decode_week_mask(data(3))

            ' Same day order as sequence 1: index 0 is Monday and index 6 is Sunday.
            sequence_7_aktiv.Checked = s(7)
            sequence_7_montag.Checked = s(0)
            sequence_7_dienstag.Checked = s(1)
            sequence_7_mittwoch.Checked = s(2)
            sequence_7_donnerstag.Checked = s(3)
            sequence_7_freitag.Checked = s(4)
            sequence_7_samstag.Checked = s(5)
            sequence_7_sonntag.Checked = s(6)


            ' End time of the seventh sequence.
            data = connection.read_uac5("read sequence 6 stop")

            sequence_7_end_stunde.Value = data(0)
            sequence_7_end_minute.Value = data(1)


            ' Interval of the seventh sequence.
            data = connection.read_uac5("read sequence 6 intervall")

            sequence_7_intervall_stunde.Value = get_hour(data(1), data(0))
            sequence_7_intervall_minute.Value = get_minute(data(1), data(0))
            sequence_7_intervall_sekunde.Value = get_second(data(1), data(0))


            ' Command selections of the seventh sequence.
            data = connection.read_uac5("read sequence 6 command")

            sequence_7_cmda.SelectedIndex = data(0)
            sequence_7_cmdb.SelectedIndex = data(1)

            ' Sequence 8


            data = connection.read_uac5("read sequence 7 start")

            ' Sequence index 7 is the last of the eight sequences read.
            sequence_8_start_stunde.Value = data(0)
            sequence_8_start_minute.Value = data(1)
            s = decode_week_mask(data(3))

            ' Same day order as sequence 1: index 0 is Monday and index 6 is Sunday.
            sequence_8_aktiv.Checked = s(7)
            sequence_8_montag.Checked = s(0)
            sequence_8_dienstag.Checked = s(1)
            sequence_8_mittwoch.Checked = s(2)
            sequence_8_donnerstag.Checked = s(3)
            sequence_8_freitag.Checked = s(4)
            sequence_8_samstag.Checked = s(5)
            sequence_8_sonntag.Checked = s(6)


            ' End time of the eighth sequence.
            data = connection.read_uac5("read sequence 7 stop")

            sequence_8_end_stunde.Value = data(0)
            sequence_8_end_minute.Value = data(1)


            ' Interval of the eighth sequence.
            data = connection.read_uac5("read sequence 7 intervall")

            sequence_8_intervall_stunde.Value = get_hour(data(1), data(0))
            sequence_8_intervall_minute.Value = get_minute(data(1), data(0))
            sequence_8_intervall_sekunde.Value = get_second(data(1), data(0))


            ' The last command sent by this handler; its two fields are the final values written
            ' to the form.
            data = connection.read_uac5("read sequence 7 command")

            sequence_8_cmda.SelectedIndex = data(0)
            sequence_8_cmdb.SelectedIndex = data(1)



            ' The wait indicator is hidden once every section has been read and applied without an
            ' exception.
            warte_form.hide_wait("")

        Catch ex As Exception                                   ' wenn beim paresen ein fehler auftaucht, Verbindung unterbrechen

            ' Every exception from the block ends here, whether it came from the connection itself
            ' or from converting and applying a field, and each is recorded as the parse_error
            ' state. The exception object is not inspected or rethrown, so no detail of the cause
            ' reaches the caller beyond that state.
            connection.set_connection_state(connection.connection_state_def.parse_error)

        End Try

    End Sub

End Class
