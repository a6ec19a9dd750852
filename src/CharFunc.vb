''' <summary>
''' Guesses the text encoding of a byte array for the file and download readers, and returns Nothing
''' when it can't decide. GetCode runs its passes in order. A control-byte scan settles binary or
''' UTF-16 input first. An escape-sequence scan then returns at its first match. Last come three
''' separate counts of bytes that form Shift-JIS, EUC and UTF-8 sequences. The largest count wins
''' only when it is strictly above both others, so any tie gives Nothing, including plain ASCII,
''' where all three counts stay zero.
''' </summary>
Public Class CharFunc
    Public Shared Function GetCode(ByVal byts() As Byte) As System.Text.Encoding
        Dim iLen As Integer = byts.Length

        Dim iBinary As Integer = 0
        Dim iUTF16 As Integer = 0
        For i As Integer = 0 To iLen - 1
            ' Bytes 0x00 to 0x06, 0x7F and 0xFF count as binary. A zero byte that is neither first
            ' nor last, and follows a byte of 0x7F or less, also counts toward UTF-16. For 41 00
            ' 42 00 the zero at index 1 counts and the final zero doesn't, so Unicode is returned.
            If byts(i) <= &H6 OrElse byts(i) = &H7F OrElse byts(i) = &HFF Then
                iBinary += 1
                If iLen - 1 > i AndAlso byts(i) = &H0 AndAlso i > 0 Then
                    If byts(i - 1) <= &H7F Then
                        iUTF16 += 1
                    End If
                End If
            End If
        Next

        If iBinary > 0 Then
            If iUTF16 > 0 Then
                Return System.Text.Encoding.Unicode
            Else
                ' Binary bytes with no such zero give Nothing at once, and none of the later
                ' passes run.
                Return Nothing

            End If
        End If
        Dim b1 As Byte
        Dim b2 As Byte

        ' JIS or ASCII
        For i As Integer = 0 To iLen - 2
            b1 = byts(i)
            b2 = byts(i + 1)
            ' Each bounds test such as iLen - 2 > i keeps byts(i + k) inside the array. ESC
            ' followed by a byte of 0x80 or more returns ASCII before any sequence is checked.
            If b1 = &H1B Then
                If b2 >= &H80 Then
                    Return System.Text.Encoding.ASCII
                    ' ESC $ @
                ElseIf iLen - 2 > i AndAlso b2 = &H24 AndAlso byts(i + 2) = &H40 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                    ' ESC $ B
                ElseIf iLen - 2 > i AndAlso b2 = &H24 AndAlso byts(i + 2) = &H42 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                    ' ESC & @ ESC $ B
                ElseIf iLen - 5 > i AndAlso b2 = &H26 AndAlso byts(i + 2) = &H40 AndAlso  _
        byts(i + 3) = &H1B AndAlso byts(i + 4) = &H24 AndAlso byts(i + 5) = &H42 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                    ' ESC $ ( D
                ElseIf iLen - 3 > i AndAlso b2 = &H24 AndAlso byts(i + 2) = &H28 AndAlso byts(i + 3) = &H44 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                    ' ESC ( B   ESC ( J
                ElseIf iLen - 2 > i AndAlso b2 = &H28 AndAlso (byts(i + 2) = &H42 OrElse byts(i + 2) = &H4A) Then
                    Return System.Text.Encoding.GetEncoding(50220)
                    ' ESC ( I
                ElseIf iLen - 2 > i AndAlso b2 = &H28 AndAlso byts(i + 2) = &H49 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                End If
            End If
        Next

        ' SJIS
        Dim iSJIS As Integer = 0
        For i As Integer = 0 To iLen - 2
            b1 = byts(i)
            b2 = byts(i + 1)
            If ((b1 >= &H81 AndAlso b1 <= &H9F) OrElse _
            (b1 >= &HE0 AndAlso b1 <= &HFC)) AndAlso _
           ((b2 >= &H40 AndAlso b2 <= &H7E) OrElse (b2 >= &H80 AndAlso b2 <= &HFC)) Then

                iSJIS += 2
                ' Raising i inside the For skips the trail byte, so each pair is counted once and
                ' its second byte never starts a new pair.
                i += 1

            End If
        Next

        ' EUC
        Dim iEUC As Integer = 0
        For i As Integer = 0 To iLen - 2
            b1 = byts(i)
            b2 = byts(i + 1)
            If ((b1 >= &HA1 AndAlso b1 <= &HFE) AndAlso _
           (b2 >= &HA1 AndAlso b2 <= &HFE)) OrElse _
           (b1 = &H8E AndAlso (b2 >= &HA1 AndAlso b2 <= &HDF)) Then

                iEUC += 2
                ' Two-byte forms are tried first. The three-byte form needs a lead of 0x8F and two
                ' more bytes in A1 to FE.
                i += 1
            ElseIf iLen - 2 > i AndAlso b1 = &H8F AndAlso (b2 >= &HA1 AndAlso b2 <= &HFE) AndAlso _
            (byts(i + 2) >= &HA1 AndAlso byts(i + 2) <= &HFE) Then

                iEUC += 3
                i += 2
            End If
        Next
        ' UTF8
        Dim iUTF8 As Integer = 0
        For i As Integer = 0 To iLen - 2
            b1 = byts(i)
            b2 = byts(i + 1)
            If ((b1 >= &HC0 AndAlso b1 <= &HDF) AndAlso (b2 >= &H80 AndAlso b2 <= &HBF)) Then

                iUTF8 += 2
                i += 1
            ElseIf iLen - 2 > i AndAlso ((b1 >= &HE0 AndAlso b1 <= &HEF) AndAlso (b2 >= &H80 AndAlso b2 <= &HBF) AndAlso (byts(i + 2) >= &H80 AndAlso byts(i + 2) <= &HBF)) Then

                iUTF8 += 3
                i += 2
            End If
        Next

        ' For E3 81 82, the SJIS pass counts E3 81 as a pair (2), EUC finds no pair (0), and UTF-8
        ' sees a three-byte form (3), so UTF8 wins. For 82 A0 only SJIS counts, giving 2 to 0, so
        ' its code page is returned.
        If iEUC > iSJIS AndAlso iEUC > iUTF8 Then
            Return System.Text.Encoding.GetEncoding(51932)
        ElseIf iSJIS > iEUC AndAlso iSJIS > iUTF8 Then
            Return System.Text.Encoding.GetEncoding(932)
        ElseIf iUTF8 > iEUC AndAlso iUTF8 > iSJIS Then
            Return System.Text.Encoding.UTF8
        End If
        Return Nothing

    End Function


End Class
