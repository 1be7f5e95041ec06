''' <summary>
''' These tests drive one shown Form1 through its controls and read back nine text boxes as three
''' rows of binary, hex and decimal. Each test sets an input or radio button and fires a click or
''' key press. xUnit creates a new instance for each fact, so the constructor shows a fresh form and
''' Dispose closes it, giving every test the same starting state.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly f As New complement.Form1()
    ''' <summary>
    ''' Row 0 is the value, row 1 its bitwise inverse, and row 2 its negation; inverting 0 gives FF
    ''' (-1), and negating 0 stays 0.
    ''' </summary>
    Private ReadOnly ZeroAtEightBits As String() = {" 0000 0000", "00", "0", " 1111 1111", "FF", "-1", " 0000 0000", "00", "0"}
    ''' <summary>
    ''' Inverting -128 gives 127, while negating it wraps back to -128 because +128 does not fit in
    ''' eight bits.
    ''' </summary>
    Private ReadOnly SmallestAtEightBits As String() = {" 1000 0000", "80", "-128", " 0111 1111", "7F", "127", " 1000 0000", "80", "-128"}

    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
        f.Dispose()
    End Sub

    Private Function Rows() As String()
        ' The order matches the expected arrays: binary, hex and decimal for row 0, then for row
        ' 1, then for row 2.
        Return {f.Comp0.Text, f.Hex0.Text, f.Dec0.Text, f.Comp1.Text, f.Hex1.Text, f.Dec1.Text, f.Comp2.Text, f.Hex2.Text, f.Dec2.Text}
    End Function

    Private Function FromDecimal(text As String) As String()
        f.Dec0.Text = text
        ' PerformClick runs the Click handler synchronously, so Rows reads the converted result
        ' straight away.
        f.Button1.PerformClick()
        Return Rows()
    End Function

    Private Function FromHex(text As String) As String()
        f.Hex0.Text = text
        f.Button2.PerformClick()
        Return Rows()
    End Function

    Private Function Press(box As TextBox, key As Char) As KeyPressEventArgs
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so reflection raises KeyPress with this same args object,
        ' letting the test inspect Handled or a rewritten KeyChar.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
        Return e
    End Function

    <Fact>
    Public Sub StartShowsZeroAtEightBits()
        Assert.True(f.RadioButton2.Checked)
        Assert.Equal(ZeroAtEightBits, Rows())
    End Sub

    <Fact>
    Public Sub BitWidthWorksRowsOutAgain()
        f.Dec0.Text = "5"
        f.RadioButton1.Checked = True
        ' Changing the width alone recomputes the rows: 5 at four bits inverts to 1010 (-6) and
        ' negates to 1011 (-5).
        Assert.Equal({" 0101", "5", "5", " 1010", "A", "-6", " 1011", "B", "-5"}, Rows())
        Assert.Equal(1, f.Hex0.MaxLength)
        f.RadioButton3.Checked = True
        Assert.Equal(" 0000 0000 0000 0101", f.Comp0.Text)
        Assert.Equal("FFFB", f.Hex2.Text)
        Assert.Equal(4, f.Hex0.MaxLength)
    End Sub

    <Fact>
    Public Sub DecimalConvertsPositiveNegativeAndSmallest()
        Assert.Equal({" 0000 0101", "05", "5", " 1111 1010", "FA", "-6", " 1111 1011", "FB", "-5"}, FromDecimal("5"))
        Assert.Equal({" 1111 1011", "FB", "-5", " 0000 0100", "04", "4", " 0000 0101", "05", "5"}, FromDecimal("-5"))
        Assert.Equal(SmallestAtEightBits, FromDecimal("-128"))
    End Sub

    <Fact>
    Public Sub DecimalOutOfRangeOverflowsAndEmptyIsZero()
        ' 128 is above the eight-bit maximum of 127, so overflow text replaces the outputs while
        ' Dec0 keeps the input.
        Assert.Equal({"オーバーフロー", "", "128", "", "", "", "", "", ""}, FromDecimal("128"))
        Assert.Equal("オーバーフロー", FromDecimal("-129")(0))
        Assert.Equal("オーバーフロー", FromDecimal("12345678901")(0))
        Assert.Equal("オーバーフロー", FromDecimal("-12345678901")(0))
        Assert.Equal(ZeroAtEightBits, FromDecimal(""))
    End Sub

    <Fact>
    Public Sub HexPadsAndReadsSignBitAsNegative()
        ' A single hex digit is padded to two, and a set top bit, as in 80, is read as negative.
        Assert.Equal({" 0000 1010", "0A", "10", " 1111 0101", "F5", "-11", " 1111 0110", "F6", "-10"}, FromHex("A"))
        Assert.Equal({" 1111 1111", "FF", "-1", " 0000 0000", "00", "0", " 0000 0001", "01", "1"}, FromHex("FF"))
        Assert.Equal(SmallestAtEightBits, FromHex("80"))
        Assert.Equal(ZeroAtEightBits, FromHex(""))
    End Sub

    <Fact>
    Public Sub KeystrokeFilter()
        For Each c As Char In "09-" & ControlChars.Back
            Assert.False(Press(f.Dec0, c).Handled)
        Next
        Assert.True(Press(f.Dec0, "a"c).Handled)
        For Each c As Char In "09AF"
            Assert.False(Press(f.Hex0, c).Handled)
        Next
        Dim lower = Press(f.Hex0, "f"c)
        Assert.False(lower.Handled)
        ' A lowercase hex letter is accepted by turning KeyChar into uppercase.
        Assert.Equal("F"c, lower.KeyChar)
        Assert.True(Press(f.Hex0, "G"c).Handled)
        Assert.True(Press(f.Hex0, "-"c).Handled)
    End Sub
End Class
