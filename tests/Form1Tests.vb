' Every test that makes a form stays in this one class: Mono's Windows Forms is not thread-safe.
Public Class Form1Tests

    ''' <summary>
    ''' Joins the three raw labels and the three parity labels in display order with "|", so one
    ''' assertion checks all six fields.
    ''' </summary>
    Private Shared Function Shown(f As Form1) As String
        Return String.Join("|", f.BinRAW.Text, f.HEXRAW.Text, f.DEZRAW.Text, f.Bin.Text, f.Hexx.Text, f.Dez.Text)
    End Function

    <Fact>
    Public Sub TypingShowsTheCodeWithoutAndWithDefaultParity()
        Using f As New Form1
            f.Zeichen.Text = "A"
            ' Typing "W" after "A" shows the labels follow the latest text: W is 87 = 1010111 with
            ' five ones, so even parity appends 1, giving 10101111 = 175.
            f.Zeichen.Text = "W"
            Assert.Equal("Bin =1010111|Hex =57|DEZ =87|Bin =10101111|Hex =AF|DEZ =175", Shown(f))
            f.Zeichen.Text = "Ü"
            ' "Ü" at 220 fills only the raw fields, while the parity fields keep their bare
            ' prefixes.
            Assert.Equal("Bin =11011100|Hex =DC|DEZ =220|Bin =|Hex =|DEZ =", Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub UngeradeMakesTheCountOfOnesOdd()
        Using f As New Form1
            f.Zeichen.Text = "A"
            ' A = 1000001 has two ones, so even parity appends 0.
            Assert.Equal("Bin =10000010", f.Bin.Text)
            f.Ungerade.Checked = True
            ' Odd parity appends 1 instead: 10000011 = 131.
            Assert.Equal("Bin =1000001|Hex =41|DEZ =65|Bin =10000011|Hex =83|DEZ =131", Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub VornePutsTheParityBitInFront()
        Using f As New Form1
            f.Zeichen.Text = "A"
            f.Vorne.Checked = True
            Assert.Equal("Bin =01000001", f.Bin.Text)
        End Using
    End Sub

    <Fact>
    Public Sub JaInvertsAllEightBits()
        Using f As New Form1
            f.Zeichen.Text = "A"
            f.Invertiert.Checked = True
            ' Inverting the default 10000010 gives 01111101 = 125.
            Assert.Equal("Bin =1000001|Hex =41|DEZ =65|Bin =01111101|Hex =7D|DEZ =125", Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBoxOrSpaceLeavesTheBarePrefixes()
        Const Bare As String = "Bin =|Hex =|DEZ =|Bin =|Hex =|DEZ ="
        Using f As New Form1
            f.Zeichen.Text = ""
            Assert.Equal(Bare, Shown(f))
            f.Zeichen.Text = "A"
            ' Typing "A" first proves that a space also clears earlier output.
            f.Zeichen.Text = " "
            Assert.Equal(Bare, Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub BitsToByteReadsUpToEightBits()
        Using f As New Form1
            Assert.Equal(CByte(175), f.BitsToByte("10101111"))
            ' Shorter strings still read as binary: 101 = 5.
            Assert.Equal(CByte(5), f.BitsToByte("101"))
            ' Nine bits cannot fit in a byte.
            Dim e = Assert.Throws(Of OverflowException)(Function() f.BitsToByte("101011110"))
            Assert.StartsWith("Der Bitstring darf höchstens 8 Zeichen", e.Message)
        End Using
    End Sub
End Class
