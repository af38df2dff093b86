''' <summary>
''' Checks the four operators and = by button and by key in each base, reading the result from
''' L_main and the pending operator from L_sign. Each operator finishes the pending step before it
''' takes effect, so a chain is worked left to right with no precedence. Division by zero and
''' overflow raise a message box, which Ui.Answering answers with OK. After that the display still
''' holds the first operand.
''' </summary>
Public Class CalcTests
    ''' <summary>Job 3: the four operators and = by button and by key.</summary>
    <Fact>
    Sub OperatorsByButtonAndKey()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num7, f.B_add, f.B_num5, f.B_equale)
                   Assert.Equal("12.", f.L_main.Text)
                   ' Worked left to right: 9 − 4 = 5, then 5 × 6 = 30, then 30 ÷ 3 = 10.
                   Ui.Click(f.B_num9, f.B_subtract, f.B_num4, f.B_multiply, f.B_num6, f.B_divide, f.B_num3, f.B_equale)
                   Assert.Equal("10.", f.L_main.Text)
                   ' The same chain by key: 6 × 7 = 42, 42 − 2 = 40, 40 ÷ 4 = 10, 10 + 1 = 11,
                   ' with Enter acting as =.
                   Ui.Press(f, Keys.D6, Keys.Multiply, Keys.D7, Keys.Subtract, Keys.D2, Keys.Divide, Keys.D4, Keys.Add, Keys.D1, Keys.Enter)
                   Assert.Equal("11.", f.L_main.Text)
                   ' OemMinus subtracts, giving 2 − 9 = −7. After Shift+OemMinus the display must
                   ' show -7. and L_sign must hold no pending operator.
                   Ui.Press(f, Keys.D2, Keys.OemMinus, Keys.D9, Keys.Shift Or Keys.OemMinus)
                   Assert.Equal({"-7.", ""}, {f.L_main.Text, f.L_sign.Text})
               End Sub)
    End Sub

    <Fact>
    Sub CalculatesInHexOctAndBin()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' In HEX, F + 1 is sixteen, which shows as 10.
                   Ui.Click(f.B_hex, f.B_numF, f.B_add, f.B_num1, f.B_equale)
                   Assert.Equal("10", f.L_main.Text)
                   ' The digit after = starts a new number, so this is 2 − 5 = −3, shown as the
                   ' 64-bit pattern 2^64 − 3.
                   Ui.Click(f.B_num2, f.B_subtract, f.B_num5, f.B_equale)
                   Assert.Equal("FFFFFFFFFFFFFFFD", f.L_main.Text)
                   ' In OCT, 7 × 7 = 49, and 49 = 6·8 + 1 gives 61.
                   Ui.Click(f.B_oct, f.B_num7, f.B_multiply, f.B_num7, f.B_equale)
                   Assert.Equal("61", f.L_main.Text)
                   ' In BIN, 111 (7) ÷ 10 (2) gives the whole quotient 3, which is 11.
                   Ui.Click(f.B_bin, f.B_num1, f.B_num1, f.B_num1, f.B_divide, f.B_num1, f.B_num0, f.B_equale)
                   Assert.Equal("11", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ChainingShowsTheRunningResultAndEqualsThenDigitStartsAfresh()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num2, f.B_add, f.B_num3, f.B_multiply)
                   ' Pressing × completes 2 + 3, so the running result 5 shows while L_sign
                   ' already holds ×.
                   Assert.Equal("5.", f.L_main.Text)
                   Assert.Equal("×", f.L_sign.Text)
                   Ui.Click(f.B_num4, f.B_equale)
                   Assert.Equal("20.", f.L_main.Text)
                   ' A digit after = replaces the 20 rather than extending it, so this is 4 + 1.
                   Ui.Click(f.B_num4, f.B_add, f.B_num1, f.B_equale)
                   Assert.Equal("5.", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DivisionByZeroAndOverflowReportAndKeepTheFirstOperand()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' Single requires exactly one message box, the division-by-zero report.
                   Dim seen = Ui.Answering(Sub() Ui.Click(f.B_num8, f.B_divide, f.B_num0, f.B_equale), Ui.Choose("OK"))
                   Assert.Contains("ゼロ除算はできません。", Ui.MessageText(seen.Single()))
                   Assert.Equal("8.", f.L_main.Text)
                   ' Eighteen nines times 99 is expected to overflow, after which the eighteen
                   ' nines must remain on display.
                   Dim big = New String("9"c, 18) & "."
                   Ui.Click(f.B_ca)
                   Ui.Click(Enumerable.Repeat(f.B_num9, 18).ToArray())
                   seen = Ui.Answering(Sub() Ui.Click(f.B_multiply, f.B_num9, f.B_num9, f.B_equale), Ui.Choose("OK"))
                   Assert.Contains("オーバフロー", Ui.MessageText(seen.Single()))
                   Assert.Equal(big, f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DecQuotientIsCutToItsAllowance()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num1, f.B_divide, f.B_num3, f.B_equale)
                   ' One third is cut to eighteen digits after the point.
                   Assert.Equal("0." & New String("3"c, 18), f.L_main.Text)
               End Sub)
    End Sub
End Class
