''' <summary>
''' Checks sign change and clearing on a fresh Form1. +/- and F12 flip the sign, and the side labels
''' L_hex and L_dec show the value in another base. CE clears only the current entry during a
''' calculation but acts as CA after =. CA and Esc clear both the entry and the pending operator,
''' and BACK and Backspace remove one whole digit.
''' </summary>
Public Class ClearTests
    ''' <summary>Job 4: +/- and F12 change the sign; the other bases show the 64-bit form.</summary>
    <Fact>
    Sub PlusMinusAndF12ChangeTheSign()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num5, f.B_plusminus)
                   Assert.Equal("-5.", f.L_main.Text)
                   ' The HEX side label shows −5 as its 64-bit form.
                   Assert.Equal("FFFFFFFFFFFFFFFB", f.L_hex.Text)
                   Ui.Press(f, Keys.F12)
                   Assert.Equal("5.", f.L_main.Text)
                   ' In HEX, +/- turns 5 into its two's-complement pattern, while L_dec shows the
                   ' signed value -5 without a point.
                   Ui.Click(f.B_hex, f.B_plusminus)
                   Assert.Equal("FFFFFFFFFFFFFFFB", f.L_main.Text)
                   Assert.Equal("-5", f.L_dec.Text)
               End Sub)
    End Sub

    ''' <summary>Job 5: CA and Esc clear all, CE only the entry, BACK and Backspace one digit.</summary>
    <Fact>
    Sub CaEscCeAndBackClear()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' CE drops only the 3 and keeps 12 and +, so 12 + 4 gives 16.
                   Ui.Click(f.B_num1, f.B_num2, f.B_add, f.B_num3, f.B_ce)
                   Assert.Equal("0.", f.L_main.Text)
                   Assert.Equal("＋", f.L_sign.Text)
                   Ui.Click(f.B_num4, f.B_equale)
                   Assert.Equal("16.", f.L_main.Text)
                   ' BACK turns 16 into 1, and Backspace then turns 1 into 0.
                   Ui.Click(f.B_back)
                   Assert.Equal("1.", f.L_main.Text)
                   Ui.Press(f, Keys.Back)
                   Assert.Equal("0.", f.L_main.Text)
                   Ui.Click(f.B_num7, f.B_add, f.B_ca)
                   Assert.Equal("0.", f.L_main.Text)
                   Assert.Equal("", f.L_sign.Text)
                   Ui.Click(f.B_num7, f.B_subtract)
                   ' Esc after 7 − clears both the 7 and the −, so 2 = shows 2 rather than 7 − 2 =
                   ' 5.
                   Ui.Press(f, Keys.Escape)
                   Assert.Equal("", f.L_sign.Text)
                   Ui.Click(f.B_num2, f.B_equale)
                   Assert.Equal("2.", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CeAfterEqualsActsAsCa()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' CE after = clears everything, and the + that follows leaves L_sign empty and
                   ' the display at 0.
                   Ui.Click(f.B_num2, f.B_add, f.B_num3, f.B_equale, f.B_ce, f.B_add)
                   Assert.Equal("0.", f.L_main.Text)
                   Assert.Equal("", f.L_sign.Text)
               End Sub)
    End Sub

    <Fact>
    Sub BackRemovesTheDigitBeforeThePointAndClearsALoneNegativeDigit()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num1, f.B_num2, f.B_num3, f.B_back)
                   Assert.Equal("12.", f.L_main.Text)
                   ' Removing the only digit of −1 leaves 0, not a lone minus sign.
                   Ui.Click(f.B_ca, f.B_num1, f.B_plusminus, f.B_back)
                   Assert.Equal("0.", f.L_main.Text)
               End Sub)
    End Sub
End Class
