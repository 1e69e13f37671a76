' Checks the form's conversion helpers without a device: time values counted in quarter seconds
' and split into a high and a low byte, input and weekday masks turned from ticks into bytes and
' back, and two-digit hex text. The mask and hex helpers live on the form or need its controls, so
' those run through Ui.run.
Imports System.Windows.Forms
Imports UAC5_Control
Imports Xunit

Public Class RulesTests
    <Fact>
    Public Sub time_codes_count_quarter_seconds_in_two_bytes()
        ' 2 min 30 s is 600 quarter seconds: high byte 2, low byte 88.
        Assert.Equal({2, 88}, {CInt(functions.get_seq_highbyte(2, 30)), CInt(functions.get_seq_lowbyte(2, 30))})
        ' The decoders take the low byte first, then the high byte.
        Assert.Equal({2, 30}, {functions.get_minute(88, 2), CInt(functions.get_second(88, 2))})
        ' 1 h 0 min 15 s is 14460: high byte 56, low byte 124.
        Assert.Equal({56, 124}, {CInt(functions.get_sequence_highbyte(1, 0, 15)), CInt(functions.get_sequence_lowbyte(1, 0, 15))})
        Assert.Equal({1, 0, 15}, {functions.get_hour(124, 56), functions.get_minute(124, 56), CInt(functions.get_second(124, 56))})
        ' 4 h 33 min 4 s is 65536: only the low 16 bits are kept.
        Assert.Equal({0, 0}, {CInt(functions.get_sequence_highbyte(4, 33, 4)), CInt(functions.get_sequence_lowbyte(4, 33, 4))})
    End Sub

    <Fact>
    Public Sub masks_turn_ticks_into_bytes_and_back()
        Ui.run(Sub(form)
                   Dim inputs As CheckedListBox = form.inputmask_9_rising
                   ' &HA5 sets bits 0, 2, 5 and 7, and item i follows bit i.
                   functions.decode_byte_mask(&HA5, inputs)
                   Assert.Equal({0, 2, 5, 7}, inputs.CheckedIndices.Cast(Of Integer))
                   Assert.Equal(CByte(&HA5), functions.get_byte_mask(inputs))
                   ' Decoding &HA afterwards leaves only items 1 and 3, so decoding also clears
                   ' ticks the byte lacks.
                   functions.decode_byte_mask(&HA, inputs)
                   Assert.Equal({1, 3}, inputs.CheckedIndices.Cast(Of Integer))

                   Dim box = Function(ticked As Boolean) New CheckBox With {.Checked = ticked}
                   ' Active, Monday and Sunday.
                   Assert.Equal(CByte(&HC1), form.generate_weekday_mask(box(True), box(True), box(False), box(False), box(False), box(False), box(False), box(True)))
                   ' Decoded week masks are indexed by bit number, bit 0 first.
                   Assert.Equal({True, False, False, False, False, False, True, True}, form.decode_week_mask(&HC1))
                   Assert.Equal({True, False, True, False, False, False, False, True}, form.decode_week_mask(&H85))
               End Sub)
    End Sub

    <Fact>
    Public Sub hex2_gives_two_digits()
        Ui.run(Sub(form)
                   ' Leading zero kept and letters in upper case.
                   Assert.Equal({"00", "0A", "1F", "FF"}, {form.Hex2(0), form.Hex2(10), form.Hex2(&H1F), form.Hex2(255)})
               End Sub)
    End Sub
End Class
