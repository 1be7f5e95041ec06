''' <summary>
''' Shows a signed integer at a chosen width of 4, 8 or 16 bits as binary and hex patterns, together
''' with its bitwise inverse and its negation and their decimal values. The width fields are set on
''' load and by the radio buttons, and each setting reruns calc on the decimal box. Button1 reads
''' the decimal box through calc, and Button2 reads the hex box and fills the same outputs,
''' including the decimal box. Values outside the width show an overflow message.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' nMax and nMin bound the signed range for nbit, e.g. 127 and -128 at 8 bits.
    ''' </summary>
    Public nbit, nMax, nMin As Integer


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nbit = 8
        nMax = 2 ^ (nbit - 1) - 1
        nMin = -2 ^ (nbit - 1)
        ' One hex digit per four bits, so 4-bit mode allows a single digit.
        Hex0.MaxLength = nbit \ 4
        Dec0.Text = "0"
        calc()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        nbit = 8
        nMax = 2 ^ (nbit - 1) - 1
        nMin = -2 ^ (nbit - 1)
        Hex0.MaxLength = nbit \ 4
        calc()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' A value that fit the old width can now overflow, e.g. 100 exceeds 7 at 4 bits.
        nbit = 4
        nMax = 2 ^ (nbit - 1) - 1
        nMin = -2 ^ (nbit - 1)
        Hex0.MaxLength = nbit \ 4
        calc()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        nbit = 16
        nMax = 2 ^ (nbit - 1) - 1
        nMin = -2 ^ (nbit - 1)
        Hex0.MaxLength = nbit \ 4
        calc()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        calc()
    End Sub

    Private Sub calc()
        Dim n As Integer
        If Dec0.Text = "" Then Dec0.Text = "0"
        ' Val's result is held to one past either end first, so a number too big for Integer also
        ' shows overflow.
        n = Math.Max(nMin - 1, Math.Min(nMax + 1, Val(Dec0.Text)))
        ' All other outputs are cleared so none shows a stale result.
        If n < nMin Or nMax < n Then
            Comp0.Text = "オーバーフロー"
            Comp1.Text = ""
            Comp2.Text = ""
            Hex0.Text = ""
            Hex1.Text = ""
            Hex2.Text = ""
            Dec1.Text = ""
            Dec2.Text = ""
            Exit Sub
        End If

        If 0 <= n Then
            Comp0.Text = toBinary(n)
            ' Inverting all nbit bits equals 2^nbit - 1 - n, e.g. 8 bits, n = 5: 250 = 1111 1010.
            ' For n = 0 the Comp2 and Hex2 lines pass 2^nbit, whose extra top bit toBinary and toHex
            ' drop, giving all zeros.
            Comp1.Text = toBinary(2 ^ nbit - n - 1)
            Comp2.Text = toBinary(2 ^ nbit - n)
            Hex0.Text = toHex(n)
            Hex1.Text = toHex(2 ^ nbit - n - 1)
            Hex2.Text = toHex(2 ^ nbit - n)
            Dec1.Text = -n - 1
            Dec2.Text = -n
        Else
            ' A negative value is shown as its unsigned pattern, e.g. 8 bits, -3 gives 253 = 1111
            ' 1101.
            Comp0.Text = toBinary(2 ^ nbit + n)
            ' For negative n the inverse is -n - 1, e.g. -3 gives 2.
            Comp1.Text = toBinary(-n - 1)
            Comp2.Text = toBinary(-n)
            Hex0.Text = toHex(2 ^ nbit + n)
            Hex1.Text = toHex(-n - 1)
            Hex2.Text = toHex(-n)
            Dec1.Text = -n - 1
            ' The negation of nMin (e.g. 128) is out of range and wraps back to nMin, so Dec2
            ' shows nMin itself.
            If n = nMin Then n = -n
            Dec2.Text = -n
        End If
    End Sub

    ''' <summary>
    ''' Bits are prepended lowest first and bits above nbit are dropped, with a space before each
    ''' group of four, e.g. 8 bits, 5 gives " 0000 0101"; callers pass only non-negative values.
    ''' </summary>
    Private Function toBinary(ByVal n As Integer) As String
        Dim c As String = ""
        For i As Integer = 1 To nbit
            c = (n Mod 2) & c
            n = n \ 2
            If i Mod 4 = 0 Then c = " " & c
        Next
        Return (c)
    End Function

    Private Function toHex(ByVal n As Integer) As String
        Dim stH() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"}
        Dim c As String = ""

        ' Same scheme as toBinary, using nbit \ 4 base-16 digits.
        For i As Integer = 1 To nbit \ 4
            c = stH(n Mod 16) & c
            n = n \ 16
        Next
        Return (c)
    End Function

    Private Sub Dec0_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Dec0.KeyPress
        Dim C As String = e.KeyChar
        ' Only digits, minus and backspace reach the box; Val reads what is typed.
        If Not ("0" <= C And C <= "9" Or C = "-" Or C = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Hex0_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Hex0.KeyPress
        Dim C As String = e.KeyChar.ToString().ToUpper()
        ' Letters are uppercased before the test, so a-f are accepted and displayed as A-F.
        e.KeyChar = C
        If Not ("0" <= C And C <= "9" Or "A" <= C And C <= "F" Or C = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim n As Integer
        If Hex0.Text = "" Then Hex0.Text = "0"
        If Len(Hex0.Text) < nbit \ 4 Then
            ' Pads with leading zeros to full width, e.g. 16 bits, "F" becomes "000F".
            Hex0.Text = Strings.Right("000" & Hex0.Text, nbit \ 4)
        End If
        n = Convert.ToInt32(Hex0.Text, 16)
        If nMax >= n Then
            Comp0.Text = toBinary(n)
            Comp1.Text = toBinary(2 ^ nbit - n - 1)


            Comp2.Text = toBinary(2 ^ nbit - n)
            Hex1.Text = toHex(2 ^ nbit - n - 1)
            Hex2.Text = toHex(2 ^ nbit - n)
            Dec0.Text = n
            Dec1.Text = -n - 1
            Dec2.Text = -n
        Else
            ' A value above nMax has its sign bit set, so subtracting 2^nbit gives the signed
            ' value, e.g. 8 bits, FD = 253 becomes -3.
            n = n - 2 ^ nbit
            Comp0.Text = toBinary(2 ^ nbit + n)
            Comp1.Text = toBinary(-n - 1)
            Comp2.Text = toBinary(-n)
            Hex1.Text = toHex(-n - 1)
            Hex2.Text = toHex(-n)
            Dec0.Text = n
            Dec1.Text = -n - 1
            If (n = nMin) Then n = -n
            Dec2.Text = -n
        End If
    End Sub

End Class
