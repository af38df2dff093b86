''' <summary>
''' Checks how the main display converts between bases on a fresh Form1 from Ui.Start. Digits are
''' entered by button, the base is switched with a base button or with PageUp and PageDown, and
''' L_main is read after each step. DEC alone shows a trailing point, and a fraction or a minus sign
''' does not survive leaving DEC unchanged.
''' </summary>
Public Class BaseTests
    ''' <summary>Job 6: the base buttons, PageUp and PageDown convert the shown value.</summary>
    <Fact>
    Sub BaseButtonsAndPageKeysConvertTheValue()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' Typing 255 in DEC gives FF in HEX, 377 in OCT (3·64 + 7·8 + 7) and eight ones
                   ' in BIN.
                   Ui.Click(f.B_num2, f.B_num5, f.B_num5, f.B_hex)
                   Assert.Equal("FF", f.L_main.Text)
                   Ui.Click(f.B_oct)
                   Assert.Equal("377", f.L_main.Text)
                   Ui.Click(f.B_bin)
                   Assert.Equal("11111111", f.L_main.Text)
                   Ui.Press(f, Keys.PageUp)
                   Assert.Equal("377", f.L_main.Text)
                   Ui.Press(f, Keys.PageUp, Keys.PageUp, Keys.PageUp)
                   Assert.Equal("FF", f.L_main.Text)
                   Ui.Press(f, Keys.PageDown)
                   Assert.Equal("255.", f.L_main.Text)
                   Ui.Click(f.B_dec)
                   Assert.Equal("255.", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DecFractionIsDroppedAndNegativeShowsIts64BitForm()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' The value 2.5 loses its fraction when it leaves DEC, so HEX shows 2.
                   Ui.Click(f.B_num2, f.B_period, f.B_num5, f.B_hex)
                   Assert.Equal("2", f.L_main.Text)
                   Ui.Click(f.B_dec, f.B_num5, f.B_plusminus, f.B_hex)
                   ' Minus five appears as its 64-bit two's-complement pattern, 2^64 − 5. That is
                   ' FFFFFFFFFFFFFFFB in HEX, a 22-digit octal string, and 61 ones followed by 011
                   ' in binary. Back in DEC it is -5 again.
                   Assert.Equal("FFFFFFFFFFFFFFFB", f.L_main.Text)
                   Ui.Click(f.B_oct)
                   Assert.Equal("1777777777777777777773", f.L_main.Text)
                   Ui.Click(f.B_bin)
                   Assert.Equal(New String("1"c, 61) & "011", f.L_main.Text)
                   Ui.Click(f.B_dec)
                   Assert.Equal("-5.", f.L_main.Text)
               End Sub)
    End Sub
End Class
