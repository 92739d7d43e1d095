Public Class Form1

    Sub MakeIt()

        ' These labels are built by appending to a fixed prefix, so they are reset on every call.
        ' Each radio switch raises CheckedChanged on both buttons, so this runs twice per switch.
        Bin.Text = "Bin ="
        Dez.Text = "DEZ ="
        Hexx.Text = "Hex ="

        BinRAW.Text = "Bin ="
        DEZRAW.Text = "DEZ ="
        HEXRAW.Text = "Hex ="
        If Zeichen.Text = "" Or Zeichen.Text = " " Then Exit Sub

        Dim code As String
        ' The code is padded to 7 bits so the count and the parity position below work on a fixed
        ' width. For example, 'W' gives 1010111 (87).
        code = Convert.ToString(Asc(Zeichen.Text), 2).PadLeft(7, "0"c)

        BinRAW.Text = BinRAW.Text & code
        DEZRAW.Text = DEZRAW.Text & Asc(Zeichen.Text)
        HEXRAW.Text = HEXRAW.Text & Hex(Asc(Zeichen.Text))
        ' A code above 127, such as an umlaut, fills 8 bits and leaves no room for a parity bit.
        If Len(code) > 7 Then Exit Sub

        Dim ones As Byte = 0

        For i = 1 To 7
            If Mid(code, i, 1) = 1 Then ones += 1
        Next

        Dim IsOddCount As Boolean
        ' IsOddCount is True when the count of ones is odd. The bit chosen below makes the total
        ' count of ones even for Gerade and odd otherwise. For 'W' (five ones) with Gerade and
        ' Hinten the result is 10101111, which is 175 or AF.
        If ones = 1 Or ones = 3 Or ones = 5 Or ones = 7 Then
            IsOddCount = True
        Else
            IsOddCount = False
        End If

        Dim parityBit As Byte = 0
        If Gerade.Checked = True And IsOddCount = True Then
            parityBit = 1
        End If
        If Gerade.Checked = False And IsOddCount = False Then
            parityBit = 1
        End If
        If Hinten.Checked = True Then
            code &= parityBit
        Else
            code = parityBit & code
        End If
        If Invertiert.Checked Then
            ' Inverting all 8 bits keeps the parity, because 8 - k is even exactly when k is.
            For i = 1 To 8
                If Mid(code, i, 1) = 0 Then
                    Mid(code, i, 1) = 1
                Else
                    Mid(code, i, 1) = 0
                End If
            Next
        End If
        Bin.Text = Bin.Text & code

        Hexx.Text = Hexx.Text & Hex(BitsToByte(code))
        Dez.Text = Dez.Text & BitsToByte(code)

    End Sub

    Public Function BitsToByte(ByVal Bits As String) As Byte
        If Len(Bits) > 8 Then Err.Raise(6, , "Der Bitstring darf höchstens 8 Zeichen (0 oder 1) enthalten!" & vbCr & "(""" & Bits & """)")
        ' Padding on the left does not change the value. After the reversal, position i carries
        ' the weight 2^i.
        If Len(Bits) < 8 Then Bits = StrDup(8 - Len(Bits), "0") & Bits
        Bits = StrReverse(Bits)
        Dim i As Long
        For i = 0 To 7
            ' Wert des momentanen Bits ermitteln: Wenn Bits(i) für als Dezimalzahl ausgewertet "0" ergibt,
            ' dann wird der resultierende Wert (also "Val(Bits(i))") als "0" interpretiert. Ansonsten als "1".
            ' Der Wert der Variable "i" stellt die Position des momentanen Bits in der reversen Zahl dar.
            ' Der Dezimalwert des Bits ist gleich "2^i", also zB: i=3 -> Wert=8; i=0 -> Wert=1 usw.

            Dim untersuchtes_Bit As Byte = CByte(Mid(Bits, i + 1, 1))
            BitsToByte += untersuchtes_Bit * (2 ^ i)
        Next
    End Function

    Private Sub Zeichen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zeichen.TextChanged
        MakeIt()
    End Sub

    Private Sub Gerade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gerade.CheckedChanged
        MakeIt()
    End Sub

    Private Sub Ungerade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ungerade.CheckedChanged
        MakeIt()
    End Sub

    Private Sub Hinten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hinten.CheckedChanged
        MakeIt()
    End Sub

    Private Sub Vorne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vorne.CheckedChanged
        MakeIt()
    End Sub

    Private Sub NichtInvertiert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NichtInvertiert.CheckedChanged
        MakeIt()
    End Sub

    Private Sub Invertiert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Invertiert.CheckedChanged
        MakeIt()
    End Sub
End Class
