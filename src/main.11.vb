' Drives a form that edits command settings and talks to a device through a text console. Many
' first-level combo boxes (startup, trigger, sequence, inputmask, script step and console rows)
' each have a SelectedIndexChanged handler that passes the box and its paired second box to
' update_cmd_box, which refills the second box from one of the cmd_b_ lists, chosen by the first
' box's text. fill_cmda_boxes loads a first box from cmd_a, and selecting its first entry starts
' that chain. generate_weekday_mask and decode_week_mask convert between eight checkboxes and one
' byte, and Hex2 formats a byte as two hex digits. The console buttons append each outgoing line
' to console_rx_data and send it through connection.send_uac5 with a CR ending, while the text box
' trims itself as it grows.
Imports System.IO.Ports

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While PC sync is checked, all seven manual date and time fields are locked; unchecking
    ''' enables them again.
    ''' </summary>
    Private Sub rtc_pc_sync_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtc_pc_sync.CheckedChanged
        ' The handler also fires when Checked is set from code, not only on a click, so loading a
        ' stored sync setting into rtc_pc_sync locks or unlocks the fields as well. In this file
        ' the seven fields get their Enabled state only from here, so they stay in step with the
        ' checkbox.
        If (rtc_pc_sync.Checked) Then
            rtc_minuten.Enabled = False
            rtc_stunden.Enabled = False
            rtc_sekunden.Enabled = False
            rtc_wochentag.Enabled = False
            rtc_tag.Enabled = False
            rtc_monat.Enabled = False
            rtc_jahr.Enabled = False
        Else
            ' Only Enabled changes, so unchecking keeps whatever values the fields held while they
            ' were locked.
            rtc_minuten.Enabled = True
            rtc_stunden.Enabled = True
            rtc_sekunden.Enabled = True
            rtc_wochentag.Enabled = True
            rtc_tag.Enabled = True
            rtc_monat.Enabled = True
            rtc_jahr.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Matches on the displayed text of the first box, so renaming an entry in cmd_a needs the same
    ''' change here. Any unmatched text disables the second box and loads cmd_b_nothing. Every list
    ''' must have at least one item, or setting SelectedIndex = 0 throws.
    ''' </summary>
    Private Sub update_cmd_box(cmda_box, cmdb_box)
        ' The parameters have no declared type, so they are Object and every member access below
        ' is late-bound. A control passed in must expose Text, Enabled, Items and SelectedIndex,
        ' or the call fails at run time with a missing member error. The branches are tested from
        ' top to bottom and the first equal string wins. The comparison follows the project's
        ' Option Compare setting, so case and spacing must match the entries in cmd_a.
        If cmda_box.Text = "Scripts" Then
            cmdb_box.Enabled = True
            ' Clearing before AddRange replaces the list instead of appending to it. Without the
            ' clear, switching from one category to another would leave the old entries in front,
            ' and every new entry's index would shift by the old count.
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_scripts)
            ' After Clear the selection is -1, so setting 0 always counts as a change. Any earlier
            ' second-level choice is dropped, and the box shows the first entry of the new list
            ' each time the first box changes category.
            cmdb_box.SelectedIndex = 0
        ElseIf cmda_box.Text = "Tuner" Then
            cmdb_box.Enabled = True
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_tuner)
            cmdb_box.SelectedIndex = 0
        ElseIf cmda_box.Text = "Player" Then
            cmdb_box.Enabled = True
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_player)
            cmdb_box.SelectedIndex = 0
        ElseIf cmda_box.Text = "Time Trigger" Then
            cmdb_box.Enabled = True
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_time_trigger)
            cmdb_box.SelectedIndex = 0
        ElseIf cmda_box.Text = "Time Sequences" Then
            cmdb_box.Enabled = True
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_time_sequences)
            cmdb_box.SelectedIndex = 0
        ElseIf cmda_box.Text = "CD Macros" Then
            cmdb_box.Enabled = True
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_cd_macros)
            cmdb_box.SelectedIndex = 0
        ElseIf cmda_box.Text = "SD Macros" Then
            cmdb_box.Enabled = True
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_card_macros)
            cmdb_box.SelectedIndex = 0
        ElseIf cmda_box.Text = "USB Macros" Then
            cmdb_box.Enabled = True
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_usb_macros)
            cmdb_box.SelectedIndex = 0
        ElseIf cmda_box.Text = "Outputs" Then
            cmdb_box.Enabled = True
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_output)
            cmdb_box.SelectedIndex = 0
        Else
            ' A disabled box still gets a list and a selection, so code that reads its
            ' SelectedIndex sees 0 rather than -1. In the console, for example, a first-level
            ' entry that matches no case here still produces a run command whose second number is
            ' 0.
            cmdb_box.Enabled = False
            cmdb_box.Items.Clear()
            cmdb_box.Items.AddRange(cmd_b_nothing)
            cmdb_box.SelectedIndex = 0
        End If
        
    End Sub
    ''' <summary>
    ''' Selecting index 0 raises SelectedIndexChanged, so for boxes wired to a handler below, the
    ''' paired second box is filled as well.
    ''' </summary>
    Private Sub fill_cmda_boxes(cmd_box)
        ' Clearing first means the method can be called more than once on the same box without
        ' duplicating the cmd_a entries.
        cmd_box.Items.Clear()
        cmd_box.Items.AddRange(cmd_a)
        ' Because Clear leaves the selection at -1, this assignment is always a change. The box's
        ' handler runs and refills its second box even if the first entry was already selected
        ' before the call. A box with no handler gets only its own list.
        cmd_box.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Each of the eight startup handlers below binds one fixed pair, so a row's first box only
    ''' ever refills the second box with the same number. A pair added to the form needs its own
    ''' handler like these, because nothing else links a first box to update_cmd_box.
    ''' </summary>
    Private Sub startup_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startup_1_cmda.SelectedIndexChanged
        update_cmd_box(startup_1_cmda, startup_1_cmdb)
    End Sub


    Private Sub startup_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startup_2_cmda.SelectedIndexChanged
        update_cmd_box(startup_2_cmda, startup_2_cmdb)
    End Sub

    Private Sub startup_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startup_3_cmda.SelectedIndexChanged
        update_cmd_box(startup_3_cmda, startup_3_cmdb)
    End Sub

    Private Sub startup_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startup_4_cmda.SelectedIndexChanged
        update_cmd_box(startup_4_cmda, startup_4_cmdb)
    End Sub

    Private Sub startup_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startup_5_cmda.SelectedIndexChanged
        update_cmd_box(startup_5_cmda, startup_5_cmdb)
    End Sub

    Private Sub startup_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startup_6_cmda.SelectedIndexChanged
        update_cmd_box(startup_6_cmda, startup_6_cmdb)
    End Sub

    Private Sub startup_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startup_7_cmda.SelectedIndexChanged
        update_cmd_box(startup_7_cmda, startup_7_cmdb)
    End Sub

    ''' <summary>
    ''' This is the last startup pair. The trigger, sequence, inputmask and script handlers further
    ''' down repeat the same one-line pattern, so a change to how every pair updates is made once in
    ''' update_cmd_box rather than in each handler.
    ''' </summary>
    Private Sub startup_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles startup_8_cmda.SelectedIndexChanged
        update_cmd_box(startup_8_cmda, startup_8_cmdb)
    End Sub

    Private Sub console_clear_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles console_clear_button.Click
        ' Assigning the empty string raises TextChanged. The line check there finds nothing to
        ' trim and only moves the caret to position 0.
        console_rx_data.Text = ""
    End Sub
    ''' <summary>
    ''' Packs the eight checkboxes into one byte: bit 7 (&amp;H80) is the active flag, and bits 0 to
    ''' 6 are the days in argument order. Each bit is added at most once, so the sum stays within 0
    ''' to &amp;HFF. For example, active plus the first and fifth day gives &amp;H80 + &amp;H1 +
    ''' &amp;H10 = &amp;H91. The arguments are late-bound and need a Checked property.
    ''' </summary>
    Public Function generate_weekday_mask(ByVal aktiv, ByVal montag, ByVal dienstag, ByVal mittwoch, ByVal donnerstag, ByVal freitag, ByVal samstag, ByVal sonntag) As Byte

        Dim mask As Byte = 0

        ' Each test reads checked through late binding, which resolves to the Checked property
        ' because Visual Basic member lookup ignores case. The sum is worked out as an Integer and
        ' converted back to Byte on each assignment. A second, overlapping bit could push it past
        ' &HFF, where that conversion would throw an overflow error.
        If (aktiv.checked = True) Then mask = mask + &H80
        ' Argument order fixes the bit. Swapping two day arguments at a call site swaps their bits
        ' in the byte, and decode_week_mask would then hand those states back under each other's
        ' indices.
        If (montag.checked = True) Then mask = mask + &H1
        If (dienstag.checked = True) Then mask = mask + &H2
        If (mittwoch.checked = True) Then mask = mask + &H4
        If (donnerstag.checked = True) Then mask = mask + &H8
        If (freitag.checked = True) Then mask = mask + &H10
        If (samstag.checked = True) Then mask = mask + &H20
        If (sonntag.checked = True) Then mask = mask + &H40

        ' The result is a Byte, so it can go straight to Hex2 for its two-digit form; the &H91
        ' example gives "91".
        Return mask
    End Function
    ''' <summary>
    ''' Inverse of generate_weekday_mask: ret(0) to ret(6) are the seven day bits from &amp;H1 up to
    ''' &amp;H40, and ret(7) is the &amp;H80 active flag. Testing from the highest bit down works
    ''' because each bit outweighs all lower bits together. For example, &amp;H85 sets ret(7),
    ''' ret(2) and ret(0).
    ''' </summary>
    Public Function decode_week_mask(ByVal mask As Byte) As Boolean()
        ' The 7 is the upper bound, not the length, so the array has eight elements, indices 0 to
        ' 7, one for each bit.
        Dim ret(7) As Boolean

        ret(0) = False
        ret(1) = False
        ret(2) = False
        ret(3) = False
        ret(4) = False
        ret(5) = False
        ret(6) = False
        ret(7) = False


        ' Each bit that is found is subtracted before the next test, so only lower bits remain and
        ' each comparison checks exactly one bit. Tracing &H7F: the &H80 test fails, &H40 leaves
        ' &H3F, &H20 leaves &H1F, and so on down to &H1, which leaves 0. So ret(0) to ret(6) are
        ' True and ret(7) stays False. mask is passed ByVal, so these subtractions do not change
        ' the caller's value.
        If (mask >= &H80) Then
            mask = mask - &H80
            ret(7) = True
        End If
        If (mask >= &H40) Then
            mask = mask - &H40
            ret(6) = True
        End If
        If (mask >= &H20) Then
            mask = mask - &H20
            ret(5) = True
        End If
        If (mask >= &H10) Then
            mask = mask - &H10
            ret(4) = True
        End If
        If (mask >= &H8) Then
            mask = mask - &H8
            ret(3) = True
        End If
        If (mask >= &H4) Then
            mask = mask - &H4
            ret(2) = True
        End If
        If (mask >= &H2) Then
            mask = mask - &H2
            ret(1) = True
        End If
        ' By this step mask holds only bit &H1 or nothing. After it, mask is always 0 and every
        ' set bit has been recorded.
        If (mask >= &H1) Then
            mask = mask - &H1
            ret(0) = True
        End If

        ' A new array is built on each call, so a caller can keep or change it without affecting
        ' later results.
        Return ret
    End Function

    ''' <summary>
    ''' The eight trigger handlers follow the startup pattern. Each trigger row's second box depends
    ''' only on its own first box, so different rows can hold different categories at once.
    ''' </summary>
    Private Sub trigger_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trigger_1_cmda.SelectedIndexChanged
        update_cmd_box(trigger_1_cmda, trigger_1_cmdb)
    End Sub

    Private Sub trigger_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trigger_2_cmda.SelectedIndexChanged
        update_cmd_box(trigger_2_cmda, trigger_2_cmdb)
    End Sub

    Private Sub trigger_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trigger_3_cmda.SelectedIndexChanged
        update_cmd_box(trigger_3_cmda, trigger_3_cmdb)
    End Sub

    Private Sub trigger_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trigger_4_cmda.SelectedIndexChanged
        update_cmd_box(trigger_4_cmda, trigger_4_cmdb)
    End Sub

    Private Sub trigger_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trigger_5_cmda.SelectedIndexChanged
        update_cmd_box(trigger_5_cmda, trigger_5_cmdb)
    End Sub

    Private Sub trigger_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trigger_6_cmda.SelectedIndexChanged
        update_cmd_box(trigger_6_cmda, trigger_6_cmdb)
    End Sub

    Private Sub trigger_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trigger_7_cmda.SelectedIndexChanged
        update_cmd_box(trigger_7_cmda, trigger_7_cmdb)
    End Sub

    Private Sub trigger_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trigger_8_cmda.SelectedIndexChanged
        update_cmd_box(trigger_8_cmda, trigger_8_cmdb)
    End Sub

    ''' <summary>
    ''' Always returns two hex digits. If the high nibble is set, Hex already gives two characters;
    ''' otherwise a leading zero is added. So 0 gives "00", 10 gives "0A" and &amp;H1F gives "1F".
    ''' </summary>
    Public Function Hex2(ByVal n As Byte) As String
        Dim ret As String
        ' n And &HF0 gives an Integer that is nonzero exactly when n is 16 or more, and as a
        ' condition any nonzero value counts as True. For example, 16 gives &H10 And &HF0 = &H10,
        ' so Hex returns "10" unchanged, while 15 gives 0 and falls through to the padding branch.
        If (n And &HF0) Then
            ret = Hex(n)
        Else
            ' Hex of a value from 0 to 15 is one character, so the prefixed zero makes two; 15
            ' gives "0F". n is a Byte, so a caller passing a larger number fails in the conversion
            ' before this code runs, and the result never needs more than two digits.
            ret = "0" + Hex(n)
        End If

        Return ret
    End Function

    Private Sub console_send_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles console_send_button.Click
        ' The outgoing line is echoed before sending, so it shows up in the log even if send_uac5
        ' fails.
        console_rx_data.Text = console_rx_data.Text + "PC:>" + console_tx_data.Text + vbCrLf
        ' Commands to the device end with CR only, while the console echo uses CRLF.
        connection.send_uac5(console_tx_data.Text + vbCr)
        ' The input is cleared only after send_uac5 returns, so if that call throws, the typed
        ' text stays in the box for another try.
        console_tx_data.Text = ""
        ' Moves the caret to the end so the newest line stays visible.
        console_rx_data.SelectionStart = console_rx_data.Text.Length
        console_rx_data.ScrollToCaret()

    End Sub

    ''' <summary>
    ''' The console pair feeds console_run_button_Click directly. Whatever list update_cmd_box loads
    ''' into console_cmdb decides which second number a given entry sends.
    ''' </summary>
    Private Sub console_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles console_cmda.SelectedIndexChanged
        update_cmd_box(console_cmda, console_cmdb)
    End Sub

    Private Sub console_run_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles console_run_button.Click
        ' cmd_tx is built from SelectedIndex values, so an empty selection sends -1 in its place.
        Dim cmd_tx As String
        ' Sends the list positions, not the entry texts, so the order of cmd_a and of each
        ' second-level list fixes the numbers the device receives. For example, the third
        ' first-level entry with the first second-level entry gives "run command 2 0".
        cmd_tx = "run command " & console_cmda.SelectedIndex & " " & console_cmdb.SelectedIndex
        ' The command is logged like a typed line, with the PC:> prefix and CRLF. This handler
        ' leaves scrolling to the TextChanged handler, which moves the caret to the end after the
        ' append.
        console_rx_data.Text = console_rx_data.Text + "PC:>" + cmd_tx + vbCrLf
        ' The CR ending matches the send button, so the device sees the same line format whether a
        ' command is typed or built from the boxes.
        connection.send_uac5(cmd_tx + vbCr)

    End Sub

    ''' <summary>
    ''' Keeps the console at about 100 lines by dropping the first line. Assigning Text raises this
    ''' handler again, so trimming repeats until the limit holds.
    ''' </summary>
    Private Sub console_rx_data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles console_rx_data.TextChanged
        ' Lines reflects the current text, so the check runs again after each change, including
        ' this handler's own trims.
        If console_rx_data.Lines.Count > 100 Then
            ' InStr is 1-based and returns the position of the first CRLF. Adding 2 skips both
            ' characters, so Mid keeps everything after the first line. For "ab" & vbCrLf & "cd",
            ' InStr gives 3 and Mid starts at 5, leaving "cd". With no CRLF in the text, InStr
            ' returns 0 and Mid starts at 2, dropping a single character, so each pass still
            ' shortens the text.
            console_rx_data.Text = Mid(console_rx_data.Text, InStr(1, console_rx_data.Text, vbCrLf) + 2)
        End If
        ' This runs on every change, not only after trims, so any append to console_rx_data
        ' scrolls the view to the newest text.
        console_rx_data.SelectionStart = console_rx_data.Text.Length
        console_rx_data.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' The method name reads sequences_1 while its controls are named sequence_1_. The Handles
    ''' clause, not the method name, ties the method to the event, so this pair updates like the
    ''' other seven.
    ''' </summary>
    Private Sub sequences_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sequence_1_cmda.SelectedIndexChanged
        update_cmd_box(sequence_1_cmda, sequence_1_cmdb)
    End Sub

    Private Sub sequence_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sequence_2_cmda.SelectedIndexChanged
        update_cmd_box(sequence_2_cmda, sequence_2_cmdb)
    End Sub

    Private Sub sequence_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sequence_3_cmda.SelectedIndexChanged
        update_cmd_box(sequence_3_cmda, sequence_3_cmdb)
    End Sub

    Private Sub sequence_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sequence_4_cmda.SelectedIndexChanged
        update_cmd_box(sequence_4_cmda, sequence_4_cmdb)
    End Sub

    Private Sub sequence_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sequence_5_cmda.SelectedIndexChanged
        update_cmd_box(sequence_5_cmda, sequence_5_cmdb)
    End Sub

    Private Sub sequence_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sequence_6_cmda.SelectedIndexChanged
        update_cmd_box(sequence_6_cmda, sequence_6_cmdb)
    End Sub

    Private Sub sequence_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sequence_7_cmda.SelectedIndexChanged
        update_cmd_box(sequence_7_cmda, sequence_7_cmdb)
    End Sub

    Private Sub sequence_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sequence_8_cmda.SelectedIndexChanged
        update_cmd_box(sequence_8_cmda, sequence_8_cmdb)
    End Sub

    ''' <summary>
    ''' Sixteen inputmask pairs follow, twice as many as in the other row groups. Each one again
    ''' binds only its own numbered boxes.
    ''' </summary>
    Private Sub inputmask_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_1_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_1_cmda, inputmask_1_cmdb)
    End Sub

    Private Sub inputmask_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_2_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_2_cmda, inputmask_2_cmdb)
    End Sub

    Private Sub inputmask_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_3_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_3_cmda, inputmask_3_cmdb)
    End Sub

    Private Sub inputmask_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_4_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_4_cmda, inputmask_4_cmdb)
    End Sub

    Private Sub inputmask_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_5_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_5_cmda, inputmask_5_cmdb)
    End Sub

    Private Sub inputmask_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_6_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_6_cmda, inputmask_6_cmdb)
    End Sub

    Private Sub inputmask_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_7_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_7_cmda, inputmask_7_cmdb)
    End Sub

    Private Sub inputmask_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_8_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_8_cmda, inputmask_8_cmdb)
    End Sub

    Private Sub inputmask_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_9_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_9_cmda, inputmask_9_cmdb)
    End Sub

    ''' <summary>
    ''' From the tenth pair on, the control names gain a second digit. A Handles clause naming a
    ''' control that does not exist fails to compile, so renaming a box on the form means renaming
    ''' it here too.
    ''' </summary>
    Private Sub inputmask_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_10_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_10_cmda, inputmask_10_cmdb)
    End Sub

    Private Sub inputmask_11_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_11_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_11_cmda, inputmask_11_cmdb)
    End Sub

    Private Sub inputmask_12_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_12_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_12_cmda, inputmask_12_cmdb)
    End Sub

    Private Sub inputmask_13_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_13_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_13_cmda, inputmask_13_cmdb)
    End Sub

    Private Sub inputmask_14_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_14_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_14_cmda, inputmask_14_cmdb)
    End Sub

    Private Sub inputmask_15_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_15_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_15_cmda, inputmask_15_cmdb)
    End Sub

    Private Sub inputmask_16_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inputmask_16_cmda.SelectedIndexChanged
        update_cmd_box(inputmask_16_cmda, inputmask_16_cmdb)
    End Sub

    ''' <summary>
    ''' The script handlers cover eight scripts of ten steps each, eighty pairs in all, named
    ''' script_N_step_M. Each step has its own pair, so changing one step's category leaves the
    ''' other steps of that script untouched.
    ''' </summary>
    Private Sub script_1_step_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_1_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_1_cmda, script_1_step_1_cmdb)
    End Sub

    Private Sub script_1_step_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_2_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_2_cmda, script_1_step_2_cmdb)
    End Sub

    Private Sub script_1_step_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_3_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_3_cmda, script_1_step_3_cmdb)
    End Sub

    Private Sub script_1_step_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_4_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_4_cmda, script_1_step_4_cmdb)
    End Sub

    Private Sub script_1_step_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_5_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_5_cmda, script_1_step_5_cmdb)
    End Sub

    Private Sub script_1_step_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_6_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_6_cmda, script_1_step_6_cmdb)
    End Sub

    Private Sub script_1_step_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_7_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_7_cmda, script_1_step_7_cmdb)
    End Sub

    Private Sub script_1_step_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_8_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_8_cmda, script_1_step_8_cmdb)
    End Sub

    Private Sub script_1_step_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_9_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_9_cmda, script_1_step_9_cmdb)
    End Sub

    Private Sub script_1_step_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_1_step_10_cmda.SelectedIndexChanged
        update_cmd_box(script_1_step_10_cmda, script_1_step_10_cmdb)
    End Sub

    Private Sub script_2_step_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_1_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_1_cmda, script_2_step_1_cmdb)
    End Sub

    Private Sub script_2_step_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_2_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_2_cmda, script_2_step_2_cmdb)
    End Sub

    Private Sub script_2_step_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_3_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_3_cmda, script_2_step_3_cmdb)
    End Sub

    Private Sub script_2_step_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_4_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_4_cmda, script_2_step_4_cmdb)
    End Sub

    Private Sub script_2_step_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_5_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_5_cmda, script_2_step_5_cmdb)
    End Sub

    Private Sub script_2_step_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_6_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_6_cmda, script_2_step_6_cmdb)
    End Sub

    Private Sub script_2_step_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_7_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_7_cmda, script_2_step_7_cmdb)
    End Sub

    Private Sub script_2_step_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_8_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_8_cmda, script_2_step_8_cmdb)
    End Sub

    Private Sub script_2_step_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_9_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_9_cmda, script_2_step_9_cmdb)
    End Sub

    Private Sub script_2_step_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_2_step_10_cmda.SelectedIndexChanged
        update_cmd_box(script_2_step_10_cmda, script_2_step_10_cmdb)
    End Sub

    Private Sub script_3_step_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_1_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_1_cmda, script_3_step_1_cmdb)
    End Sub

    Private Sub script_3_step_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_2_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_2_cmda, script_3_step_2_cmdb)
    End Sub

    Private Sub script_3_step_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_3_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_3_cmda, script_3_step_3_cmdb)
    End Sub

    Private Sub script_3_step_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_4_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_4_cmda, script_3_step_4_cmdb)
    End Sub

    Private Sub script_3_step_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_5_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_5_cmda, script_3_step_5_cmdb)
    End Sub

    Private Sub script_3_step_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_6_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_6_cmda, script_3_step_6_cmdb)
    End Sub

    Private Sub script_3_step_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_7_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_7_cmda, script_3_step_7_cmdb)
    End Sub

    Private Sub script_3_step_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_8_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_8_cmda, script_3_step_8_cmdb)
    End Sub

    Private Sub script_3_step_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_9_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_9_cmda, script_3_step_9_cmdb)
    End Sub

    Private Sub script_3_step_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_3_step_10_cmda.SelectedIndexChanged
        update_cmd_box(script_3_step_10_cmda, script_3_step_10_cmdb)
    End Sub

    Private Sub script_4_step_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_1_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_1_cmda, script_4_step_1_cmdb)
    End Sub

    Private Sub script_4_step_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_2_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_2_cmda, script_4_step_2_cmdb)
    End Sub

    Private Sub script_4_step_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_3_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_3_cmda, script_4_step_3_cmdb)
    End Sub

    Private Sub script_4_step_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_4_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_4_cmda, script_4_step_4_cmdb)
    End Sub

    Private Sub script_4_step_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_5_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_5_cmda, script_4_step_5_cmdb)
    End Sub

    Private Sub script_4_step_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_6_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_6_cmda, script_4_step_6_cmdb)
    End Sub

    Private Sub script_4_step_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_7_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_7_cmda, script_4_step_7_cmdb)
    End Sub

    Private Sub script_4_step_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_8_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_8_cmda, script_4_step_8_cmdb)
    End Sub

    Private Sub script_4_step_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_9_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_9_cmda, script_4_step_9_cmdb)
    End Sub

    Private Sub script_4_step_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_4_step_10_cmda.SelectedIndexChanged
        update_cmd_box(script_4_step_10_cmda, script_4_step_10_cmdb)
    End Sub

    ''' <summary>
    ''' Scripts 5 to 8 repeat the same ten steps. A script with more steps would need both new
    ''' controls and new handlers, because nothing here loops over step numbers.
    ''' </summary>
    Private Sub script_5_step_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_1_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_1_cmda, script_5_step_1_cmdb)
    End Sub

    Private Sub script_5_step_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_2_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_2_cmda, script_5_step_2_cmdb)
    End Sub

    Private Sub script_5_step_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_3_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_3_cmda, script_5_step_3_cmdb)
    End Sub

    Private Sub script_5_step_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_4_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_4_cmda, script_5_step_4_cmdb)
    End Sub

    Private Sub script_5_step_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_5_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_5_cmda, script_5_step_5_cmdb)
    End Sub

    Private Sub script_5_step_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_6_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_6_cmda, script_5_step_6_cmdb)
    End Sub

    Private Sub script_5_step_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_7_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_7_cmda, script_5_step_7_cmdb)
    End Sub

    Private Sub script_5_step_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_8_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_8_cmda, script_5_step_8_cmdb)
    End Sub

    Private Sub script_5_step_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_9_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_9_cmda, script_5_step_9_cmdb)
    End Sub

    Private Sub script_5_step_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_5_step_10_cmda.SelectedIndexChanged
        update_cmd_box(script_5_step_10_cmda, script_5_step_10_cmdb)
    End Sub

    Private Sub script_6_step_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_1_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_1_cmda, script_6_step_1_cmdb)
    End Sub

    Private Sub script_6_step_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_2_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_2_cmda, script_6_step_2_cmdb)
    End Sub

    Private Sub script_6_step_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_3_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_3_cmda, script_6_step_3_cmdb)
    End Sub

    Private Sub script_6_step_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_4_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_4_cmda, script_6_step_4_cmdb)
    End Sub

    Private Sub script_6_step_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_5_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_5_cmda, script_6_step_5_cmdb)
    End Sub

    Private Sub script_6_step_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_6_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_6_cmda, script_6_step_6_cmdb)
    End Sub

    Private Sub script_6_step_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_7_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_7_cmda, script_6_step_7_cmdb)
    End Sub

    Private Sub script_6_step_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_8_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_8_cmda, script_6_step_8_cmdb)
    End Sub

    Private Sub script_6_step_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_9_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_9_cmda, script_6_step_9_cmdb)
    End Sub

    Private Sub script_6_step_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_6_step_10_cmda.SelectedIndexChanged
        update_cmd_box(script_6_step_10_cmda, script_6_step_10_cmdb)
    End Sub

    Private Sub script_7_step_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_1_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_1_cmda, script_7_step_1_cmdb)
    End Sub

    Private Sub script_7_step_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_2_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_2_cmda, script_7_step_2_cmdb)
    End Sub

    Private Sub script_7_step_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_3_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_3_cmda, script_7_step_3_cmdb)
    End Sub

    Private Sub script_7_step_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_4_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_4_cmda, script_7_step_4_cmdb)
    End Sub

    Private Sub script_7_step_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_5_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_5_cmda, script_7_step_5_cmdb)
    End Sub

    Private Sub script_7_step_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_6_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_6_cmda, script_7_step_6_cmdb)
    End Sub

    Private Sub script_7_step_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_7_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_7_cmda, script_7_step_7_cmdb)
    End Sub

    Private Sub script_7_step_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_8_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_8_cmda, script_7_step_8_cmdb)
    End Sub

    Private Sub script_7_step_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_9_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_9_cmda, script_7_step_9_cmdb)
    End Sub

    Private Sub script_7_step_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_7_step_10_cmda.SelectedIndexChanged
        update_cmd_box(script_7_step_10_cmda, script_7_step_10_cmdb)
    End Sub

    Private Sub script_8_step_1_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_1_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_1_cmda, script_8_step_1_cmdb)
    End Sub

    Private Sub script_8_step_2_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_2_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_2_cmda, script_8_step_2_cmdb)
    End Sub

    Private Sub script_8_step_3_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_3_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_3_cmda, script_8_step_3_cmdb)
    End Sub

    Private Sub script_8_step_4_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_4_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_4_cmda, script_8_step_4_cmdb)
    End Sub

    Private Sub script_8_step_5_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_5_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_5_cmda, script_8_step_5_cmdb)
    End Sub

    Private Sub script_8_step_6_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_6_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_6_cmda, script_8_step_6_cmdb)
    End Sub

    Private Sub script_8_step_7_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_7_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_7_cmda, script_8_step_7_cmdb)
    End Sub

    Private Sub script_8_step_8_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_8_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_8_cmda, script_8_step_8_cmdb)
    End Sub

    Private Sub script_8_step_9_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_9_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_9_cmda, script_8_step_9_cmdb)
    End Sub

    ''' <summary>
    ''' This is the last of the eighty script step handlers and of the 121 handlers in this file
    ''' that call update_cmd_box. A first box without such a handler never refills its second box
    ''' when its selection changes.
    ''' </summary>
    Private Sub script_8_step_10_cmda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles script_8_step_10_cmda.SelectedIndexChanged
        update_cmd_box(script_8_step_10_cmda, script_8_step_10_cmdb)
    End Sub
End Class
