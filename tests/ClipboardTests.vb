''' <summary>
''' Checks copying to and pasting from the system clipboard. COPY, Edit &gt; Copy and Ctrl+C copy
''' the display without its DEC point, and each base copy button copies the value in that one base.
''' Paste from any route keeps only the characters the current base allows, and it replaces the
''' current entry instead of appending to it.
''' </summary>
Public Class ClipboardTests
    ''' <summary>Job 7: COPY, Edit > Copy and Ctrl+C copy the display; the base buttons copy one base.</summary>
    <Fact>
    Sub CopyPutsTheDisplayOrOneBaseOnTheClipboard()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' 13 in DEC copies as 13, D in hex, 1101 in binary and 15 in octal.
                   Ui.Click(f.B_num1, f.B_num3, f.B_copy)
                   Assert.Equal("13", Clipboard.GetText())
                   Ui.Click(f.B_copyhex)
                   Assert.Equal("D", Clipboard.GetText())
                   f.コピーToolStripMenuItem.PerformClick()
                   Assert.Equal("13", Clipboard.GetText())
                   Ui.Click(f.B_copybin)
                   Assert.Equal("1101", Clipboard.GetText())
                   Ui.Press(f, Keys.Control Or Keys.C)
                   Assert.Equal("13", Clipboard.GetText())
                   Ui.Click(f.B_copyoct)
                   Assert.Equal("15", Clipboard.GetText())
                   Ui.Click(f.B_copydec)
                   Assert.Equal("13", Clipboard.GetText())
               End Sub)
    End Sub

    ''' <summary>Job 8: PASTE, Edit > Paste and Ctrl+V keep only what the current base allows.</summary>
    <Fact>
    Sub PasteKeepsOnlyWhatTheBaseAllows()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' In DEC, 1a2,3.9x keeps 1, 2, 3, the point and 9, giving 123.9. L_dec then
                   ' shows 123 without the fraction.
                   Clipboard.SetText("1a2,3.9x")
                   Ui.Click(f.B_paste)
                   Assert.Equal("123.9", f.L_main.Text)
                   Assert.Equal("123", f.L_dec.Text)
                   Ui.Click(f.B_hex)
                   ' In HEX, -1a ff becomes 1AFF. The minus and the space are dropped, and the
                   ' letters show upper-case.
                   Clipboard.SetText("-1a ff")
                   f.貼り付けToolStripMenuItem.PerformClick()
                   Assert.Equal("1AFF", f.L_main.Text)
                   Ui.Click(f.B_bin)
                   ' In BIN the 2 is dropped, so 010 remains and shows as 10.
                   Clipboard.SetText("0102")
                   Ui.Press(f, Keys.Control Or Keys.V)
                   Assert.Equal("10", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub PasteStartsAWholeNewEntryAfterAFractionAndAfterCe()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' The paste replaces 1.5 with 13, and the digit 4 then extends it to 134.
                   Ui.Click(f.B_num1, f.B_period, f.B_num5)
                   Clipboard.SetText("13")
                   Ui.Click(f.B_paste, f.B_num4)
                   Assert.Equal("134.", f.L_main.Text)
                   Clipboard.SetText("4")
                   ' The pasted 4 replaces the cleared 3 as second operand, giving 134 + 4 = 138.
                   Ui.Click(f.B_add, f.B_num3, f.B_ce, f.B_paste, f.B_equale)
                   Assert.Equal("138.", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub PastedMinusCountsOnlyBeforeDigitsAndLeadingPointGetsAZero()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' A minus in mid-text is dropped, as 1-2 gives 12. A leading minus is kept, as
                   ' -12 gives -12, and a leading point gets a zero, as .5 gives 0.5.
                   Clipboard.SetText("1-2")
                   Ui.Click(f.B_paste)
                   Assert.Equal("12.", f.L_main.Text)
                   Clipboard.SetText("-12")
                   Ui.Click(f.B_paste)
                   Assert.Equal("-12.", f.L_main.Text)
                   Clipboard.SetText(".5")
                   Ui.Click(f.B_paste)
                   Assert.Equal("0.5", f.L_main.Text)
               End Sub)
    End Sub
End Class
