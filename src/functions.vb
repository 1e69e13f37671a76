''' <summary>
''' Converts between a byte and eight checkable list items, and between byte pairs and times stored
''' as counts of quarter seconds. The readers rebuild the 16-bit count with to_integer, divide by 4
''' for whole seconds, then split that into hours, minutes and seconds. The sequence builders go the
''' other way, multiplying seconds by 4 and splitting the result with LoByte and HiByte. box is
''' late-bound, so any object with indexed SetItemChecked and GetItemChecked for items 0 to 7 will
''' do.
''' </summary>
Public Class functions
    ''' <summary>
    ''' Clears all eight items first, so zero bits leave their items unchecked, then tests powers of
    ''' two from highest to lowest and subtracts each one found. Item i ends checked exactly when
    ''' bit i is set, e.g. 5 checks items 2 and 0.
    ''' </summary>
    Public Shared Sub decode_byte_mask(ByVal mask As Byte, ByVal box As Object)
        box.SetItemChecked(0, False)
        box.SetItemChecked(1, False)
        box.SetItemChecked(2, False)
        box.SetItemChecked(3, False)
        box.SetItemChecked(4, False)
        box.SetItemChecked(5, False)
        box.SetItemChecked(6, False)
        box.SetItemChecked(7, False)

        If 2 ^ 7 <= mask Then
            mask = mask - (2 ^ 7)
            box.SetItemChecked(7, True)
        End If
        If 2 ^ 6 <= mask Then
            mask = mask - (2 ^ 6)
            box.SetItemChecked(6, True)
        End If
        If 2 ^ 5 <= mask Then
            mask = mask - (2 ^ 5)
            box.SetItemChecked(5, True)
        End If
        If 2 ^ 4 <= mask Then
            mask = mask - (2 ^ 4)
            box.SetItemChecked(4, True)
        End If
        If 2 ^ 3 <= mask Then
            mask = mask - (2 ^ 3)
            box.SetItemChecked(3, True)
        End If

        If 2 ^ 2 <= mask Then
            mask = mask - (2 ^ 2)
            box.SetItemChecked(2, True)
        End If
        If 2 ^ 1 <= mask Then
            mask = mask - (2 ^ 1)
            box.SetItemChecked(1, True)
        End If
        If 2 ^ 0 <= mask Then
            mask = mask - (2 ^ 0)
            box.SetItemChecked(0, True)
        End If
    End Sub

    ''' <summary>
    ''' Inverse of decode_byte_mask: adds 2^i for each checked item i, so the sum never exceeds 255.
    ''' </summary>
    Public Shared Function get_byte_mask(ByVal box As Object) As Byte
        Dim mask As Byte = 0

        If box.GetItemChecked(0) = True Then
            mask = mask + (2 ^ 0)
        End If
        If box.GetItemChecked(1) = True Then
            mask = mask + (2 ^ 1)
        End If
        If box.GetItemChecked(2) = True Then
            mask = mask + (2 ^ 2)
        End If
        If box.GetItemChecked(3) = True Then
            mask = mask + (2 ^ 3)
        End If
        If box.GetItemChecked(4) = True Then
            mask = mask + (2 ^ 4)
        End If
        If box.GetItemChecked(5) = True Then
            mask = mask + (2 ^ 5)
        End If
        If box.GetItemChecked(6) = True Then
            mask = mask + (2 ^ 6)
        End If
        If box.GetItemChecked(7) = True Then
            mask = mask + (2 ^ 7)
        End If

        Return mask
    End Function

    Public Shared Function to_integer(ByVal Low_byte As Byte, ByVal High_byte As Byte)
        ' Example: low 16, high 2 gives 2*256+16 = 528.
        Return High_byte * 256 + Low_byte
    End Function

    Public Shared Function LoByte(ByVal intInput As Integer) As Byte
        Return CByte(intInput And &HFF)
    End Function
    Public Shared Function HiByte(ByVal intInput As Integer) As Byte
        ' Keeps only bits 8 to 15 and shifts them down, so any higher bits of the input are
        ' dropped.
        Return CByte((intInput And &HFF00&) \ &H100)
    End Function

    'BoxNr,Sekunden,Minuten,Stunden 
    Public Shared Function get_hour(ByVal low_byte As Byte, ByVal high_byte As Byte) As Integer
        ' 14400 quarter seconds is 3600 s, which gives 1 hour; the 16-bit maximum of 65535 reaches
        ' about 4 h 33 min.
        Return (to_integer(low_byte, high_byte) \ 4) \ 60 \ 60
    End Function
    Public Shared Function get_minute(ByVal low_byte As Byte, ByVal high_byte As Byte) As Integer
        ' Total minutes minus whole hours times 60 leaves the minutes within the hour: 14640 gives
        ' 3660 s, 61 min, and a result of 1.
        Return ((to_integer(low_byte, high_byte) \ 4) \ 60) - ((((to_integer(low_byte, high_byte) \ 4) \ 60) \ 60) * 60)
    End Function
    Public Shared Function get_second(ByVal low_byte As Byte, ByVal high_byte As Byte)
        Return ((to_integer(low_byte, high_byte) \ 4) Mod 60)
    End Function

    Public Shared Function get_seq_lowbyte(ByRef minuten As Byte, ByVal sekunden As Byte)
        ' 1 min 2 s gives 62*4 = 248, so the low byte is 248 and the high byte is 0.
        Return LoByte(((minuten * 60) + sekunden) * 4)
    End Function
    Public Shared Function get_seq_highbyte(ByRef minuten As Byte, ByVal sekunden As Byte)
        Return HiByte(((minuten * 60) + sekunden) * 4)
    End Function

    Public Shared Function get_sequence_lowbyte(ByRef stunden As Byte, ByRef minuten As Byte, ByVal sekunden As Byte)
        ' A total above 65535 quarter seconds, past about 4 h 33 min, loses its upper bits in
        ' HiByte.
        Return LoByte((((stunden * 60) * 60) + (minuten * 60) + sekunden) * 4)
    End Function
    Public Shared Function get_sequence_highbyte(ByRef stunden As Byte, ByRef minuten As Byte, ByVal sekunden As Byte)
        Return HiByte((((stunden * 60) * 60) + (minuten * 60) + sekunden) * 4)
    End Function
End Class
